Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports System.IO.Compression
Imports System.Math

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmArtigos
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These fields are Friend, so any code in the same assembly can reach these controls directly,
    ''' and a rename has to be checked across the whole project, not just this form. WithEvents lets
    ''' a Handles clause name each field; removing it turns any such clause into a compile error.
    ''' </summary>
    Friend WithEvents PnlSuperior As Panel
    ''' <summary>
    ''' A PictureBox cannot take keyboard focus, so any action hung on its Click event, here or on
    ''' the other PB fields below, works with the mouse but cannot be reached with Tab and Enter.
    ''' </summary>
    Friend WithEvents PBClose As PictureBox
    Friend WithEvents lblArtigos As Label
    Friend WithEvents Panel4 As Panel
    ''' <summary>
    ''' A DataGridView with no rows has CurrentRow set to Nothing, so code that reads the selected
    ''' cell's value has to check for a current row before using it.
    ''' </summary>
    Friend WithEvents DGVFamilias As DataGridView
    Friend WithEvents PnlInferiorEsq As Panel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents PnlSuperiorBlack As Panel
    Friend WithEvents PBApagarProcura As PictureBox
    Friend WithEvents LblProcurar As Label
    Friend WithEvents TxtProcurarF As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel6 As Panel
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents LblProcurarArt As Label
    Friend WithEvents TxtProcurarArt As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents Label6 As Label
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents PnlDados As Panel
    Friend WithEvents PnlInferiorDir As Panel
    Friend WithEvents PBReceber As PictureBox
    Friend WithEvents PBEnviar As PictureBox
    Friend WithEvents PBEliminar As PictureBox
    Friend WithEvents PBGuardar As PictureBox
    Friend WithEvents PBAdicionar As PictureBox
    Friend WithEvents LblTexto As Label
    Friend WithEvents LblAguarde As Label
    ''' <summary>
    ''' A ToolTip is a component rather than a control: it has no place on the form and only shows
    ''' text for the controls registered with its SetToolTip method.
    ''' </summary>
    Friend WithEvents ToolTip1 As ToolTip
    ''' <summary>
    ''' A ContextMenuStrip appears only when it is assigned to some control's ContextMenuStrip
    ''' property or opened with Show; declaring it alone puts nothing on screen.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    ''' <summary>
    ''' A ToolStripMenuItem raises Click only while it sits in a menu's Items collection, and its
    ''' Text, not the field name, is what the user sees.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents DesselecionarTodosToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TxtControloF As TextBox
    ''' <summary>
    ''' Holding each column in its own field lets code reach it directly instead of by index or by
    ''' name string, so reordering the grid's columns does not break such references.
    ''' </summary>
    Friend WithEvents NomeFamilia As DataGridViewTextBoxColumn
    Friend WithEvents CodFamilia As DataGridViewTextBoxColumn
    Friend WithEvents TxtControloFNome As TextBox
    ''' <summary>
    ''' Only pages present in the TabControl's TabPages collection are shown, one at a time, and
    ''' removing a page from that collection hides it without disposing the controls on it.
    ''' </summary>
    Friend WithEvents TCGlobal As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents TxtNome As TextBox
    Friend WithEvents TxtCodigo As TextBox
    Friend WithEvents LblNome As Label
    Friend WithEvents LblCodigo As Label
    Friend WithEvents TxtUnidade As TextBox
    Friend WithEvents LblUnidade As Label
    Friend WithEvents TxtIVA As TextBox
    Friend WithEvents LblIva As Label
    Friend WithEvents TxtFamilia As TextBox
    Friend WithEvents LblFamilia As Label
    Friend WithEvents TxtEAN As TextBox
    Friend WithEvents LblEAN As Label
    Friend WithEvents TxtNome2 As TextBox
    Friend WithEvents LblNome2 As Label
    Friend WithEvents ChkEnviar As CheckBox
    Friend WithEvents GBPrecos As GroupBox
    ''' <summary>
    ''' The four price boxes are separate fields, not an array, so any code that treats them alike
    ''' must name each of TxtPreco1 to TxtPreco4, and a fifth price would need new fields rather
    ''' than a larger index bound.
    ''' </summary>
    Friend WithEvents TxtPreco4 As TextBox
    Friend WithEvents LblPreco4 As Label
    Friend WithEvents TxtPreco3 As TextBox
    Friend WithEvents LblPreco3 As Label
    Friend WithEvents TxtPreco2 As TextBox
    Friend WithEvents LblPreco2 As Label
    Friend WithEvents TxtPreco1 As TextBox
    Friend WithEvents LblPreco1 As Label
    Friend WithEvents ChkEnviarPreco As CheckBox
    Friend WithEvents TxtCDecimais As TextBox
    Friend WithEvents LblCDecimais As Label
    Friend WithEvents TxtNIsencao As TextBox
    Friend WithEvents LblIsencao As Label
    ''' <summary>
    ''' Setting Visible or Enabled on a GroupBox applies to every control placed inside it, so one
    ''' switch on a group covers all of its contents at once.
    ''' </summary>
    Friend WithEvents GBPrecosMargem4 As GroupBox
    Friend WithEvents GBPrecosMargem3 As GroupBox
    Friend WithEvents GBPrecosMargem2 As GroupBox
    Friend WithEvents GBPrecosMargem1 As GroupBox
    Friend WithEvents GBPrecosFornecedor As GroupBox
    Friend WithEvents LblFornecedor As Label
    ''' <summary>
    ''' The Btn, Lblindica, TxtPSIVA and TxtMargem fields come in the same four numbered sets as the
    ''' GBPrecosMargem groups, and nothing links the sets, so a change made to one set reaches the
    ''' other three only if it is made there too.
    ''' </summary>
    Friend WithEvents BtnMargem4 As Button
    Friend WithEvents LblindicaP4 As Label
    Friend WithEvents TxtPSIVA4 As TextBox
    Friend WithEvents LblPSIVA4 As Label
    Friend WithEvents TxtMargem4 As TextBox
    Friend WithEvents LblMargem4 As Label
    Friend WithEvents BtnMargem3 As Button
    Friend WithEvents LblindicaP3 As Label
    Friend WithEvents TxtPSIVA3 As TextBox
    Friend WithEvents LblPSIVA3 As Label
    Friend WithEvents TxtMargem3 As TextBox
    Friend WithEvents LblMargem3 As Label
    Friend WithEvents BtnMargem2 As Button
    Friend WithEvents LblindicaP2 As Label
    Friend WithEvents TxtPSIVA2 As TextBox
    Friend WithEvents LblPSIVA2 As Label
    Friend WithEvents TxtMargem2 As TextBox
    Friend WithEvents LblMargem2 As Label
    Friend WithEvents BtnMargem1 As Button
    Friend WithEvents LblindicaP1 As Label
    Friend WithEvents TxtPSIVA1 As TextBox
    Friend WithEvents LblPSIVA1 As Label
    Friend WithEvents TxtMargem1 As TextBox
    Friend WithEvents LblMargem1 As Label
    Friend WithEvents TxtCusto As TextBox
    Friend WithEvents LblCusto As Label
    Friend WithEvents PBUnidade As PictureBox
    Friend WithEvents PBIVA As PictureBox
    Friend WithEvents PBFamilia As PictureBox
    Friend WithEvents PBFornecedor As PictureBox
    Friend WithEvents ChkUnicaObs As CheckBox
    Friend WithEvents ChkConfirmarQtd As CheckBox
    Friend WithEvents ChkConfirmarPreco As CheckBox
    Friend WithEvents TxtImagem As TextBox
    Friend WithEvents LblImagem As Label
    Friend WithEvents TxtLote As TextBox
    Friend WithEvents LblLote As Label
    Friend WithEvents TxtDesconto As TextBox
    Friend WithEvents LblDesconto As Label
    Friend WithEvents TxtEtiqueta As TextBox
    Friend WithEvents LblEtiqueta As Label
    Friend WithEvents TxtQtdMax As TextBox
    Friend WithEvents LblQtdMax As Label
    Friend WithEvents TxtQtdDef As TextBox
    Friend WithEvents LblQtdDef As Label
    Friend WithEvents TxtQtdmin As TextBox
    Friend WithEvents LblQtdMin As Label
    Friend WithEvents TxtTaraPercentagem As TextBox
    Friend WithEvents LbltaraPercentagem As Label
    Friend WithEvents PBNutrientes As PictureBox
    Friend WithEvents PBIngredientes As PictureBox
    Friend WithEvents TxtTara As TextBox
    Friend WithEvents LblTara As Label
    Friend WithEvents TxtBalanca As TextBox
    Friend WithEvents LblBalanca As Label
    Friend WithEvents TxtNutrientes As TextBox
    Friend WithEvents LblNutrientes As Label
    Friend WithEvents TxtIngredientes As TextBox
    Friend WithEvents LblIngredientes As Label
    Friend WithEvents BToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LblEnvio As Label
    Friend WithEvents LblEnvio2 As Label

    ''' <summary>
    ''' Unlike the Friend controls, this field is Public, so code outside the assembly can read and
    ''' set it as well; as a String it holds Nothing until something assigns it.
    ''' </summary>
    Public I As String
    ''' <summary>
    ''' The database every connection string of this form names after Initial Catalog=master; it is
    ''' the program's database (MdlGeral.BaseDados), set here since nothing else assigns it.
    ''' </summary>
    Private ReadOnly BaseDados As String = MdlGeral.BaseDados
    ''' <summary>
    ''' Integer fields start at 0, so reading this pair before any assignment gives the point 0, 0.
    ''' </summary>
    Private MouseX As Integer
    Private MouseY As Integer
    ''' <summary>
    ''' A second, separate pair lets two positions be held at once without one overwriting the
    ''' other; it also starts at 0, 0.
    ''' </summary>
    Private MouseX2 As Integer
    Private MouseY2 As Integer

End Class
