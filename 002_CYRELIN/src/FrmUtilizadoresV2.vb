<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmUtilizadoresV2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, any handler with a Handles clause naming a
    ''' field follows whatever control the field holds. Assigning a new control detaches the old
    ''' control's handlers and attaches the new one's. Renaming a field breaks every Handles clause
    ''' that names it at compile time.
    ''' </summary>
    Friend WithEvents PnlSuperior As Panel
    Friend WithEvents LblNome As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents PnlSuperiorBlack As Panel
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents LblCancelar As Label
    Friend WithEvents PBCancelar As PictureBox
    ''' <summary>
    ''' RectangleShape objects come from Visual Basic PowerPacks and are drawn by the ShapeContainer
    ''' they belong to. They are not ordinary controls in a panel's Controls collection. Removing
    ''' the PowerPacks reference breaks every shape and container declared here.
    ''' </summary>
    Friend WithEvents ShapeContainer5 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSCancelarVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PnlEsqPrincipal As Panel
    Friend WithEvents PnlEsquerdo As Panel
    Friend WithEvents DGVUtilizadores As DataGridView
    Friend WithEvents Panel9 As Panel
    Friend WithEvents Panel11 As Panel
    Friend WithEvents LblContador As Label
    Friend WithEvents Panel6 As Panel
    Friend WithEvents LblNovo As Label
    Friend WithEvents PBGravarBranco As PictureBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents PBDelete As PictureBox
    Friend WithEvents LblCAdmin As Label
    Friend WithEvents LblCNome As Label
    Friend WithEvents PBApagarPesquisa As PictureBox
    Friend WithEvents PBLupa As PictureBox
    Friend WithEvents TxtProcurarUtilizadores As TextBox
    Friend WithEvents LblIndicacao As Label
    Friend WithEvents LblTexto As Label
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape7 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PBGravarVermelho As PictureBox
    Friend WithEvents Panel4 As Panel
    Friend WithEvents PnlDireito As Panel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents Panel8 As Panel
    Friend WithEvents TxtNome As TextBox
    Friend WithEvents LblIdioma As Label
    Friend WithEvents LblNomeUser As Label
    Friend WithEvents LblIndicaCampos As Label
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSNome2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSNome As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PnlSuperiorUsers As Panel
    Friend WithEvents Panel7 As Panel
    Friend WithEvents LblGravar As Label
    Friend WithEvents PBGrava As PictureBox
    Friend WithEvents LblUserEsq As Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSGravar As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LblCAtivo As Label
    Friend WithEvents TxtPassword As TextBox
    Friend WithEvents LblPassword As Label
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PBMostrarIdiomas As PictureBox
    Friend WithEvents CmbIdiomas As ComboBox
    Friend WithEvents CmbPerfis As ComboBox
    Friend WithEvents LblPerfil As Label
    Friend WithEvents PBMostrarPerfis As PictureBox
    Friend WithEvents LblConfig5 As Label
    Friend WithEvents LblConfig4 As Label
    Friend WithEvents LblConfig3 As Label
    Friend WithEvents LblConfig2 As Label
    Friend WithEvents PnlBarraBotoes As Panel
    Friend WithEvents LblConfig1 As Label
    Friend WithEvents LblConfig0 As Label
    Friend WithEvents LblGeral As Label
    Friend WithEvents ChkAdmin As PictureBox
    Friend WithEvents ChkNotAdmin As PictureBox
    Friend WithEvents TxtEscolherImagem As TextBox
    Friend WithEvents PBFoto As PictureBox
    Friend WithEvents PBEscImg As PictureBox
    Friend WithEvents LblImagem As Label
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    ''' <summary>
    ''' Because the dialog is declared WithEvents, its FileOk event can be handled through a Handles
    ''' clause. That handler runs before the dialog closes.
    ''' </summary>
    Friend WithEvents OpenFileDialogFoto As OpenFileDialog
    Friend WithEvents RSCancelar As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PBCancela As PictureBox
    Friend WithEvents LblCancela As Label
    Friend WithEvents DataGridViewImageColumn1 As DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn2 As DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn3 As DataGridViewImageColumn
    Friend WithEvents LblActivo As Label
    Friend WithEvents RSFoto As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PBImg As PictureBox
    Friend WithEvents LblEscolherFoto As Label
    Friend WithEvents PB As PictureBox
    Friend WithEvents RSEscolherFoto As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Lbl100x100 As Label
    Friend WithEvents PnlMsg As Panel
    Friend WithEvents BtnCancelar As Button
    Friend WithEvents lblMsg As Label
    Friend WithEvents lblSuperior As Label
    Friend WithEvents PBClose As PictureBox
    Friend WithEvents BtnSim As Button
    Friend WithEvents PBNao As PictureBox
    Friend WithEvents PBEliminar As PictureBox
    Friend WithEvents ShapeContainer6 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSBorderForm As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape8 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PnlRestauro As Panel
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Imagem As DataGridViewImageColumn
    Friend WithEvents CodOp As DataGridViewTextBoxColumn
    Friend WithEvents TipoOp As DataGridViewImageColumn
    Friend WithEvents ActivoOP As DataGridViewImageColumn
    Friend WithEvents PassOP As DataGridViewTextBoxColumn
    Friend WithEvents Linguagem As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewImageColumn
    Friend WithEvents Perfil As DataGridViewTextBoxColumn
    Friend WithEvents PBAllEmpresas As PictureBox
    Friend WithEvents PictureBox1 As PictureBox

    ''' <summary>
    ''' Idioma and Count are Public, so any code holding a reference to this form can read or
    ''' overwrite them at any time, shown or not. Nothing here checks the values assigned.
    ''' </summary>
    Public Idioma As String

    ''' <summary>
    ''' These fields are never given initial values here. Until they are assigned, BCancelar is
    ''' False and Count is 0, while ValorForm and Idioma are Nothing. Code that reads them must
    ''' therefore handle Nothing.
    ''' </summary>
    Private BCancelar As Boolean
    Public Count As Integer
    Private ValorForm As String
End Class
