<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FrmFamiliasV3
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LblNome As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents LblCancelar As System.Windows.Forms.Label
    Friend WithEvents LblReceber As System.Windows.Forms.Label
    Friend WithEvents LblEnviar As System.Windows.Forms.Label
    Friend WithEvents PBCancelar As System.Windows.Forms.PictureBox
    Friend WithEvents PBReceber As System.Windows.Forms.PictureBox
    Friend WithEvents PBEnviar As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents ShapeContainer5 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSCancelarVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSReceberVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSEnviarVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TTInfo As System.Windows.Forms.ToolTip
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents PnlSuperiorFamilia As System.Windows.Forms.Panel
    Friend WithEvents PBCancela As System.Windows.Forms.PictureBox
    Friend WithEvents LblCancela As System.Windows.Forms.Label
    Friend WithEvents LblGravar As System.Windows.Forms.Label
    Friend WithEvents PBGrava As System.Windows.Forms.PictureBox
    Friend WithEvents LblFamiliaEsq As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSCancelar As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSGravar As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PnlDireito As Panel
    Friend WithEvents Panel8 As Panel
    Friend WithEvents CmbCategoria As ComboBox
    Friend WithEvents CmbTipo As ComboBox
    Friend WithEvents PBCategoria As PictureBox
    Friend WithEvents PBTipo As PictureBox
    Friend WithEvents TxtCodigo As TextBox
    Friend WithEvents TxtSeccao2 As TextBox
    Friend WithEvents TxtSeccao As TextBox
    Friend WithEvents TxtEscolherImagem As TextBox
    Friend WithEvents PBWebCam As PictureBox
    Friend WithEvents PBEscImg As PictureBox
    Friend WithEvents LblImagem As Label
    Friend WithEvents LblSeccao2 As Label
    Friend WithEvents LblSeccao As Label
    Friend WithEvents LblCategoria As Label
    Friend WithEvents LblTipo As Label
    Friend WithEvents TxtDescricao2 As TextBox
    Friend WithEvents TxtDescricao As TextBox
    Friend WithEvents LblDescricao2 As Label
    Friend WithEvents LblDescricao As Label
    Friend WithEvents LblCodigo As Label
    Friend WithEvents LblIndicaCampos As Label
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSSeccao_1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSSeccao_2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSImagem As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSCategoria As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSTipo As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSDescricao_2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSDescricao_1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSCodigo As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSImagem2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSSeccao_2_2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSSeccao_1_2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSCategoria2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSTipo2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSDescricao_2_2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSDescricao_1_2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSCodigo2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PBEliminar As PictureBox
    Friend WithEvents PBNao As PictureBox
    Friend WithEvents BtnCancelar As Button
    Friend WithEvents BtnSim As Button
    Friend WithEvents PBClose As PictureBox
    Friend WithEvents lblSuperior As Label
    Friend WithEvents lblMsg As Label
    Friend WithEvents PnlMsg As Panel
    Friend WithEvents ShapeContainer4 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape11 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSBorderForm As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape12 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PnlEsqPrincipal As Panel
    Friend WithEvents PnlEsquerdo As Panel
    Friend WithEvents DGVFamilias As DataGridView
    Friend WithEvents CodFamilia As DataGridViewTextBoxColumn
    Friend WithEvents CodEmpresa As DataGridViewTextBoxColumn
    Friend WithEvents NomeFamilia As DataGridViewTextBoxColumn
    Friend WithEvents Enviar As DataGridViewTextBoxColumn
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
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Panel2 As Panel
    Friend WithEvents LblContador As Label
    Friend WithEvents Panel6 As Panel
    Friend WithEvents LblNovo As Label
    Friend WithEvents PBGravarBranco As PictureBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents PBDelete As PictureBox
    Friend WithEvents LBLCDescricao As Label
    Friend WithEvents LblCCodigo As Label
    Friend WithEvents PBApagarPesquisa As PictureBox
    Friend WithEvents PBLupa As PictureBox
    Friend WithEvents TxtProcurarFamilias As TextBox
    Friend WithEvents LblIndicacao As Label
    Friend WithEvents LblTexto As Label
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape7 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PBGravarVermelho As PictureBox

    Public Idioma As String
    Public Count As Integer
    Dim BCancelar As Boolean

End Class
