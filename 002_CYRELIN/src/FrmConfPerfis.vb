<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmConfPerfis
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds non-control components the Windows Forms designer adds, such as timers or tooltips, so
    ''' they can be disposed together with the form instead of being tracked one by one.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers attach through Handles clauses. Assigning a new control to one of
    ''' these fields moves those handlers to the new instance, and setting a field to Nothing
    ''' detaches them, so replacing a control at run time keeps its handlers working.
    ''' </summary>
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Panels act as containers, so hiding, moving or disabling a panel such as this one carries
    ''' every control placed inside it along with it, with no need to touch each child.
    ''' </summary>
    Friend WithEvents PnlSuperiorBlack As System.Windows.Forms.Panel
    Friend WithEvents PBCancel As System.Windows.Forms.PictureBox
    Friend WithEvents LblCancelar As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PnlEsquerdo As System.Windows.Forms.Panel
    Friend WithEvents PnlEsqPrincipal As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    ''' <summary>
    ''' DGVPerfis gets its columns from the four column fields declared further down, and each row's
    ''' cells follow that column order.
    ''' </summary>
    Friend WithEvents DGVPerfis As System.Windows.Forms.DataGridView
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    ''' <summary>
    ''' LblContador is a plain Label, so any count it shows is text that has to be reassigned
    ''' whenever the underlying number changes.
    ''' </summary>
    Friend WithEvents LblContador As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents LblNovo As System.Windows.Forms.Label
    Friend WithEvents PBGravarBranco As System.Windows.Forms.PictureBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents PBDelete As System.Windows.Forms.PictureBox
    Friend WithEvents LblCNome As System.Windows.Forms.Label
    Friend WithEvents PBApagarPesquisa As System.Windows.Forms.PictureBox
    Friend WithEvents PBLupa As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A TextBox raises TextChanged on every keystroke and also when code assigns Text, so a filter
    ''' wired to TxtProcurarPerfis runs again on programmatic clears as well as on typing.
    ''' </summary>
    Friend WithEvents TxtProcurarPerfis As System.Windows.Forms.TextBox
    Friend WithEvents LblIndicacao As System.Windows.Forms.Label
    Friend WithEvents LblTexto As System.Windows.Forms.Label
    ''' <summary>
    ''' PowerPacks shapes are not controls and draw only inside a ShapeContainer, so each
    ''' RectangleShape stays visible only while its container remains on the form.
    ''' </summary>
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape7 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PBGravarVermelho As System.Windows.Forms.PictureBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents PnlDireito As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents LblActivo As System.Windows.Forms.Label
    ''' <summary>
    ''' ChkAdmin and ChkNotAdmin are PictureBoxes rather than CheckBoxes, so they have no Checked
    ''' property, and any on or off state they represent lives only in their image or in other
    ''' fields.
    ''' </summary>
    Friend WithEvents ChkAdmin As System.Windows.Forms.PictureBox
    Friend WithEvents ChkNotAdmin As System.Windows.Forms.PictureBox
    Friend WithEvents LblPermissoes As System.Windows.Forms.Label
    ''' <summary>
    ''' TxtNome keeps the TextBox default length limit of 32767 characters unless MaxLength is set,
    ''' so longer pasted names are cut at that point.
    ''' </summary>
    Friend WithEvents TxtNome As System.Windows.Forms.TextBox
    Friend WithEvents LblNomePerfil As System.Windows.Forms.Label
    Friend WithEvents LblIndicaCampos As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSNome2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSNome As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PnlSuperiorUsers As System.Windows.Forms.Panel
    Friend WithEvents PBCancela As System.Windows.Forms.PictureBox
    Friend WithEvents LblCancela As System.Windows.Forms.Label
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents LblGravar As System.Windows.Forms.Label
    Friend WithEvents PBGrava As System.Windows.Forms.PictureBox
    Friend WithEvents LblPerfisEsq As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSCancelar As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSGravar As Microsoft.VisualBasic.PowerPacks.RectangleShape
    ''' <summary>
    ''' A CheckBox raises CheckedChanged when code sets Checked to a different value as well as on a
    ''' click, so setting these boxes in bulk fires their handlers once per box that actually
    ''' changes.
    ''' </summary>
    Friend WithEvents ChkVerPrecosCusto As System.Windows.Forms.CheckBox
    Friend WithEvents ChkAlterarBD As System.Windows.Forms.CheckBox
    Friend WithEvents ChkImportarTabelas As System.Windows.Forms.CheckBox
    Friend WithEvents ChkImportarDocs As System.Windows.Forms.CheckBox
    Friend WithEvents ChkReceberDados As System.Windows.Forms.CheckBox
    Friend WithEvents ChkEnviarDados As System.Windows.Forms.CheckBox
    Friend WithEvents ChkAlterarFamilias As System.Windows.Forms.CheckBox
    Friend WithEvents ChkAlterarTaxas As System.Windows.Forms.CheckBox
    Friend WithEvents ChkAlterarArtigos As System.Windows.Forms.CheckBox
    Friend WithEvents ChkAlterarPrecos As System.Windows.Forms.CheckBox
    Friend WithEvents ChkCriarEditarUsers As System.Windows.Forms.CheckBox
    Friend WithEvents ChkCriarEditarPerfis As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Setting ChkTodas.Checked to the value it already holds raises no CheckedChanged, so code
    ''' that relies on its handler to update the other boxes sees nothing happen in that case.
    ''' </summary>
    Friend WithEvents ChkTodas As System.Windows.Forms.CheckBox
    Friend WithEvents PnlSuperior As System.Windows.Forms.Panel
    Friend WithEvents LblNome As System.Windows.Forms.Label
    Friend WithEvents LblConfig5 As System.Windows.Forms.Label
    Friend WithEvents LblConfig4 As System.Windows.Forms.Label
    Friend WithEvents LblConfig3 As System.Windows.Forms.Label
    Friend WithEvents LblConfig2 As System.Windows.Forms.Label
    Friend WithEvents PnlBarraBotoes As System.Windows.Forms.Panel
    Friend WithEvents LblConfig1 As System.Windows.Forms.Label
    Friend WithEvents LblConfig0 As System.Windows.Forms.Label
    Friend WithEvents LblGeral As System.Windows.Forms.Label
    Friend WithEvents ChkAlterarUnidades As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' PnlMsg groups lblMsg, lblSuperior, the two buttons and the close and icon pictures, so
    ''' showing or hiding the panel shows or hides all of them together.
    ''' </summary>
    Friend WithEvents PnlMsg As System.Windows.Forms.Panel
    Friend WithEvents lblMsg As System.Windows.Forms.Label
    Friend WithEvents lblSuperior As System.Windows.Forms.Label
    Friend WithEvents PBClose As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Unlike the PictureBox buttons elsewhere on the form, BtnSim and BtnCancelar can take
    ''' keyboard focus, so Enter or Space raises their Click event as well as the mouse does.
    ''' </summary>
    Friend WithEvents BtnSim As System.Windows.Forms.Button
    Friend WithEvents BtnCancelar As System.Windows.Forms.Button
    Friend WithEvents PBNao As System.Windows.Forms.PictureBox
    Friend WithEvents PBEliminar As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' RectangleShape3, RSBorderForm and RectangleShape2 follow the container rule described above,
    ''' and shapes cannot take keyboard focus, so they add only drawing and mouse events.
    ''' </summary>
    Friend WithEvents ShapeContainer4 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSBorderForm As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    ''' <summary>
    ''' These PictureBoxes carry no checked state of their own, and assigning a new Image to one
    ''' does not dispose the image it held before.
    ''' </summary>
    Friend WithEvents PBChkAlterarUnidades As System.Windows.Forms.PictureBox
    Friend WithEvents PBChkSelectAll As System.Windows.Forms.PictureBox
    Friend WithEvents PBChkCriarEditarPerfis As System.Windows.Forms.PictureBox
    Friend WithEvents PBChkCriarEditarUsers As System.Windows.Forms.PictureBox
    Friend WithEvents PBChkAlterarPrecos As System.Windows.Forms.PictureBox
    Friend WithEvents PBChkAlterarArtigos As System.Windows.Forms.PictureBox
    Friend WithEvents PBChkAlterarTaxas As System.Windows.Forms.PictureBox
    Friend WithEvents PBChkAlterarFamilias As System.Windows.Forms.PictureBox
    Friend WithEvents PBChkVerPrecoCusto As System.Windows.Forms.PictureBox
    Friend WithEvents PBChkAlterarDB As System.Windows.Forms.PictureBox
    Friend WithEvents PBChkImportarTabelas As System.Windows.Forms.PictureBox
    Friend WithEvents PBChkImportarDocs As System.Windows.Forms.PictureBox
    Friend WithEvents PBChkReceberDados As System.Windows.Forms.PictureBox
    Friend WithEvents PBChkEnviarDados As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Text column cells hold Object values and display their string form, so what NomePerfil,
    ''' Admin and SelectAll show depends on the values put into each row.
    ''' </summary>
    Friend WithEvents NomePerfil As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' With no image assigned, a DataGridViewImageColumn cell shows the grid's default error image
    ''' unless a NullValue is set in its cell style.
    ''' </summary>
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Admin As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' SelectAll is a text column, so anything stored in it appears in the grid as text unless its
    ''' Visible property is set to False.
    ''' </summary>
    Friend WithEvents SelectAll As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShapeContainer5 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSCancelarVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PBCancelar As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' PBAllEmpresas and PictureBox1 are ordinary PictureBoxes, so any clickable behaviour they
    ''' have comes only from handlers attached through their WithEvents fields.
    ''' </summary>
    Friend WithEvents PBAllEmpresas As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' These public fields can be changed by any code that holds the form. Nothing here gives them
    ''' starting values, so they begin as Nothing, 0, Nothing and False until something assigns
    ''' them.
    ''' </summary>
    Public Idioma As String
    ''' <summary>
    ''' Dim at class level declares a Private field, so BCancelar can be read only from this form's
    ''' own partial files, and it starts as False.
    ''' </summary>
    Dim BCancelar As Boolean
    ''' <summary>
    ''' Integer arithmetic in Visual Basic is overflow-checked by default, so pushing Count beyond
    ''' Integer.MaxValue raises an OverflowException instead of wrapping.
    ''' </summary>
    Public Count As Integer
    Public VValor As String
    ''' <summary>
    ''' RemoveAll is a plain Boolean with no change event, so other code must read it at the point
    ''' of use.
    ''' </summary>
    Public RemoveAll As Boolean
End Class
