<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmServidores3
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Being Friend, these controls are reachable from any code in the same assembly. WithEvents
    ''' lets handlers attach through Handles clauses. Assigning a different instance to one of these
    ''' fields moves those handlers to the new object and detaches them from the old one.
    ''' </summary>
    Friend WithEvents PnlSuperior As System.Windows.Forms.Panel
    Friend WithEvents LblNome As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PnlSuperiorBlack As System.Windows.Forms.Panel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents LblCancelar As System.Windows.Forms.Label
    Friend WithEvents PBCancelar As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A RectangleShape is painted only while it sits in a ShapeContainer's Shapes collection. The
    ''' container is itself a control, so its parent and docking decide where the shapes appear on
    ''' screen.
    ''' </summary>
    Friend WithEvents ShapeContainer5 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSReceberVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSCancelarVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PnlEsqPrincipal As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents LblSeccoes As System.Windows.Forms.Label
    Friend WithEvents PBApagarPesquisa As System.Windows.Forms.PictureBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents LblDescSeccoes As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TxtProcurarSeccoes As System.Windows.Forms.TextBox
    Friend WithEvents LblSelectSec As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape7 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LblLojas3 As System.Windows.Forms.Label
    Friend WithEvents LblLojas As System.Windows.Forms.Label
    Friend WithEvents LblLojasSelect As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents LblNovo As System.Windows.Forms.Label
    Friend WithEvents PBGravarBranco As System.Windows.Forms.PictureBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents PBDelete As System.Windows.Forms.PictureBox
    Friend WithEvents LblDesignServidores As System.Windows.Forms.Label
    Friend WithEvents LblIndicacao As System.Windows.Forms.Label
    Friend WithEvents LblTexto As System.Windows.Forms.Label
    Friend WithEvents PBGravarVermelho As System.Windows.Forms.PictureBox
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents PnlDireito As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents LblIndicaCampos As System.Windows.Forms.Label
    Friend WithEvents PnlSuperiorDepart As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents LblGravar As System.Windows.Forms.Label
    Friend WithEvents PBGrava As System.Windows.Forms.PictureBox
    Friend WithEvents LblServidorEsq As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSGravar As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PBMostrarCat As System.Windows.Forms.PictureBox
    Friend WithEvents LblBorder As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSTipoServidor As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LblIP As System.Windows.Forms.Label
    Friend WithEvents LblNomeServer As System.Windows.Forms.Label
    Friend WithEvents LblTipoServidor As System.Windows.Forms.Label
    Friend WithEvents LblPorta As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents DGVServidores As System.Windows.Forms.DataGridView
    Friend WithEvents LblSemServidores As System.Windows.Forms.Label
    Friend WithEvents TxtIp As System.Windows.Forms.TextBox
    Friend WithEvents TxtNome As System.Windows.Forms.TextBox
    Friend WithEvents TxtPorta As System.Windows.Forms.TextBox
    Friend WithEvents CmbTipos As System.Windows.Forms.ComboBox
    Friend WithEvents PBMostrarTipos As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' ImageList images are indexed from zero, so removing or reordering an image shifts the index
    ''' of every image after it.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    ''' <summary>
    ''' A ContextMenuStrip appears only when it is assigned to a control's ContextMenuStrip property
    ''' or opened with Show. Its items raise Click only while the strip is open.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TSMBalanca As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMPOS As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PBDeleteServidor As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handler can touch controls
    ''' directly. It never runs while another UI event handler is still running, and it keeps
    ''' ticking until it is stopped or disabled.
    ''' </summary>
    Friend WithEvents TimerDelServer As System.Windows.Forms.Timer
    Friend WithEvents CmbLojas As System.Windows.Forms.ComboBox
    Friend WithEvents LblNLoja As System.Windows.Forms.Label
    Friend WithEvents PnlMsg As System.Windows.Forms.Panel
    Friend WithEvents lblMsg As System.Windows.Forms.Label
    Friend WithEvents lblSuperior As System.Windows.Forms.Label
    Friend WithEvents PBClose As System.Windows.Forms.PictureBox
    Friend WithEvents BtnSim As System.Windows.Forms.Button
    Friend WithEvents BtnCancelar As System.Windows.Forms.Button
    Friend WithEvents PBNao As System.Windows.Forms.PictureBox
    Friend WithEvents PBEliminar As System.Windows.Forms.PictureBox
    Friend WithEvents ShapeContainer4 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape11 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSBorderForm As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape12 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents DGVSeccoes As System.Windows.Forms.DataGridView
    Friend WithEvents NomePosto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Servidor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipoServer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LblTipo As System.Windows.Forms.Label
    Friend WithEvents PnlTodos As System.Windows.Forms.Panel
    Friend WithEvents lblMsgTodos As System.Windows.Forms.Label
    Friend WithEvents lblSuperiorTodos As System.Windows.Forms.Label
    Friend WithEvents PBCloseTodos As System.Windows.Forms.PictureBox
    Friend WithEvents BtnSimTodos As System.Windows.Forms.Button
    Friend WithEvents BtnCancelarTodos As System.Windows.Forms.Button
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents ShapeContainer6 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents TipoServidor As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipoServidor2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nome As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Porta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Terminais As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Vazio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Num As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents LblSemTerminais As System.Windows.Forms.Label
    Friend WithEvents LblTipoTerminal As System.Windows.Forms.Label
    Friend WithEvents DGVTerminais As System.Windows.Forms.DataGridView
    Friend WithEvents TipoServidorP As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipoServidor22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cash_Desc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cash_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Estado As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Server As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LblTerminais As System.Windows.Forms.Label
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents LblNomeT As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label

    ''' <summary>
    ''' Any caller can set these Public fields, for example before the form is shown. They start as
    ''' Nothing, so code that reads them must cope with Nothing when no caller has set them.
    ''' </summary>
    Public Idioma As String
    ''' <summary>
    ''' Dim at class level makes these fields Private to this class. The Booleans start False, the
    ''' Strings Nothing and the Integers 0 until they are first assigned.
    ''' </summary>
    Dim BCancelar As Boolean
    ''' <summary>
    ''' Both start at 0, so reading them before any assignment gives the point (0, 0).
    ''' </summary>
    Dim MouseX As Integer
    Dim MouseY As Integer

End Class
