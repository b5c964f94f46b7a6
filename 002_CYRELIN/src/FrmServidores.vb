Imports System.Data.OleDb
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmServidores
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These fields are owned by the Windows Forms designer, which rewrites them whenever the form
    ''' is edited there, so hand changes to this list can be lost. Because each is declared
    ''' WithEvents, a Handles clause follows whatever object is held in the field, so assigning a
    ''' new control moves its handlers with it.
    ''' </summary>
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Every Panel clips its children, and a child control's Location is measured from the panel
    ''' that holds it, so moving a control into another panel changes what its coordinates mean.
    ''' </summary>
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PnlSuperior As System.Windows.Forms.Panel
    Friend WithEvents LblNome As System.Windows.Forms.Label
    Friend WithEvents PnlSuperiorBlack As System.Windows.Forms.Panel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents LblVoltar As System.Windows.Forms.Label
    Friend WithEvents PBCancelar As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' PowerPacks shapes are not controls. Each RectangleShape is drawn only by the ShapeContainer
    ''' that holds it, so a shape moved to another panel must also move to that panel's container.
    ''' </summary>
    Friend WithEvents ShapeContainer5 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    ''' <summary>
    ''' A RectangleShape's Location is measured from its ShapeContainer, and the shape raises mouse
    ''' events such as Click of its own, so a Handles clause can target the shape directly.
    ''' </summary>
    Friend WithEvents RSCancelarVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PnlEsqPrincipal As System.Windows.Forms.Panel
    Friend WithEvents PnlEsquerdo As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    ''' <summary>
    ''' A Label only displays a String, so any count placed here must first be turned into text, and
    ''' the label takes no focus or typed input.
    ''' </summary>
    Friend WithEvents LblContador As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents LblNovo As System.Windows.Forms.Label
    Friend WithEvents PBGravarBranco As System.Windows.Forms.PictureBox
    Friend WithEvents LblIndicacao As System.Windows.Forms.Label
    Friend WithEvents LblTexto As System.Windows.Forms.Label
    Friend WithEvents PBGravarVermelho As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents PnlDireito As System.Windows.Forms.Panel
    Friend WithEvents PnlSuperiorFamilia As System.Windows.Forms.Panel
    Friend WithEvents LblGravar As System.Windows.Forms.Label
    Friend WithEvents PBGrava As System.Windows.Forms.PictureBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSGravar As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LblDaLoja As System.Windows.Forms.Label
    Friend WithEvents LblNDepartamento As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LblDepartamento As System.Windows.Forms.Label
    Friend WithEvents LblNLoja As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A Panel's Visible property hides it together with every control it holds, which lets a
    ''' single setting show or hide a whole group.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents LblNomeT As System.Windows.Forms.Label
    Friend WithEvents LblTipo As System.Windows.Forms.Label
    Friend WithEvents LblTerminais As System.Windows.Forms.Label
    Friend WithEvents LblIndic As System.Windows.Forms.Label
    Friend WithEvents LblPorta As System.Windows.Forms.Label
    Friend WithEvents LblIP As System.Windows.Forms.Label
    Friend WithEvents LblNomeServer As System.Windows.Forms.Label
    Friend WithEvents LblTipoServidor As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSTipoServidor As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PBMostrarTipos As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A ComboBox raises SelectedIndexChanged both when the user picks an entry and when code sets
    ''' SelectedIndex, so a handler on that event also runs during changes made from code; with no
    ''' entry chosen, SelectedIndex is -1.
    ''' </summary>
    Friend WithEvents CmbTipos As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' An ImageList is a component rather than a control: it has no parent panel and draws nothing
    ''' itself, and controls that use it look up its images by index or key.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents LblServidoresEsq As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSPnl2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSPnl1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    ''' <summary>
    ''' TextBox.Text is never Nothing, and an empty box yields an empty string, so a port typed here
    ''' arrives as text and must be parsed before any numeric use, where a blank or non-numeric
    ''' entry fails to parse.
    ''' </summary>
    Friend WithEvents TxtPorta As System.Windows.Forms.TextBox
    Friend WithEvents TxtIp As System.Windows.Forms.TextBox
    Friend WithEvents TxtNome As System.Windows.Forms.TextBox
    Friend WithEvents RSServidoresAmar As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSServidoresVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LblServer As System.Windows.Forms.Label
    Friend WithEvents LblServerBal As System.Windows.Forms.Label
    ''' <summary>
    ''' A PictureBox cannot take keyboard focus, so any Click handler on one of these images can be
    ''' reached only with the mouse.
    ''' </summary>
    Friend WithEvents PBVerdeTerminal As System.Windows.Forms.PictureBox
    Friend WithEvents PBGreyTerminal As System.Windows.Forms.PictureBox
    Friend WithEvents PBGreyPOS As System.Windows.Forms.PictureBox
    Friend WithEvents PBVermelhoPOS As System.Windows.Forms.PictureBox
    Friend WithEvents PBVerdePOS As System.Windows.Forms.PictureBox
    Friend WithEvents PBVermelhoTerminal As System.Windows.Forms.PictureBox
    Friend WithEvents LblCountVermelhoPOS As System.Windows.Forms.Label
    Friend WithEvents LblCountVerdePOS As System.Windows.Forms.Label
    Friend WithEvents LblCountVermelhoTer As System.Windows.Forms.Label
    Friend WithEvents LblCountVerdeTer As System.Windows.Forms.Label
    Friend WithEvents PBFundoAmarelo As System.Windows.Forms.PictureBox
    Friend WithEvents PBFundoVermelho As System.Windows.Forms.PictureBox
    Friend WithEvents LblIPControlo As System.Windows.Forms.Label
    Friend WithEvents LblIPControlo2 As System.Windows.Forms.Label
    Friend WithEvents LblPortaPOS As System.Windows.Forms.Label
    Friend WithEvents LblPortaBal As System.Windows.Forms.Label
    Friend WithEvents LblTipoPOS As System.Windows.Forms.Label
    Friend WithEvents LblTipoBal As System.Windows.Forms.Label
    ''' <summary>
    ''' A DataGridView shows only the columns in its Columns collection; the column fields declared
    ''' below are separate objects until added there, and their order in that collection, not their
    ''' order here, sets the display order.
    ''' </summary>
    Friend WithEvents DGVTerminais As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' A ContextMenuStrip opens on right-click only for controls whose ContextMenuStrip property
    ''' refers to it, and each item in it raises its own Click event.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TSMBalanca As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMPOS As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Setting a Label's Text from code raises its TextChanged event, so any handler on that event
    ''' runs for every update.
    ''' </summary>
    Friend WithEvents LblOnOff As System.Windows.Forms.Label
    Friend WithEvents PBDeleteServidor As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread. Its handler can touch the controls
    ''' directly, but the window does not respond while a Tick handler runs.
    ''' </summary>
    Friend WithEvents TimerDelServer As System.Windows.Forms.Timer
    Friend WithEvents RSVoltarVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PBAllEmpresas As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' An image column draws each cell's value as an Image, while the text columns that follow show
    ''' each value's formatted string, so the values put in a row must match the kind of each
    ''' column.
    ''' </summary>
    Friend WithEvents TipoServidor As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents TipoServidor2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cash_Desc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cash_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Estado As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Server As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LblSemTerminais As System.Windows.Forms.Label

    ''' <summary>
    ''' These public fields start unset until other code assigns them. The strings hold Nothing, and
    ''' Count and Countf hold 0.
    ''' </summary>
    Public Idioma As String
    ''' <summary>
    ''' Being Private Integers, MouseX and MouseY start at 0 and can be read or set only by code in
    ''' this partial class, in any of its files.
    ''' </summary>
    Private MouseX As Integer
    Private MouseY As Integer

End Class
