<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmClientes
    Inherits System.Windows.Forms.Form

    'Requerido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field here is declared WithEvents. Assigning a new object to one of these
    ''' fields moves any Handles-bound handlers from the old object to the new one, and renaming a
    ''' field breaks every Handles clause that names it.
    ''' </summary>
    Friend WithEvents PnlSuperior As System.Windows.Forms.Panel
    ''' <summary>
    ''' PBClose and the other PB fields are PictureBox controls, not Buttons, so Tab never stops on
    ''' them and they cannot act as the form's AcceptButton or CancelButton. A click on one does
    ''' something only through a Click handler.
    ''' </summary>
    Friend WithEvents PBClose As System.Windows.Forms.PictureBox
    Friend WithEvents lblClientes As System.Windows.Forms.Label
    ''' <summary>
    ''' A Panel's Visible and Enabled settings apply to every control inside it, so hiding or
    ''' disabling a panel also hides or disables its children.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PnlInferiorEsq As System.Windows.Forms.Panel
    Friend WithEvents PnlSuperiorBlack As System.Windows.Forms.Panel
    Friend WithEvents LblContador As System.Windows.Forms.Label
    Friend WithEvents PBApagarProcura As System.Windows.Forms.PictureBox
    Friend WithEvents LblProcurar As System.Windows.Forms.Label
    ''' <summary>
    ''' A TextBox exposes its content only as a String in Text, so a search term read from here is
    ''' raw text and may be empty.
    ''' </summary>
    Friend WithEvents TxtProcurar As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The data-entry TextBoxes and their labels are separate fields, and nothing in these
    ''' declarations ties a label to its box, so moving, renaming or removing one leaves the other
    ''' as it was.
    ''' </summary>
    Friend WithEvents PnlDados As System.Windows.Forms.Panel
    Friend WithEvents TxtSitio As System.Windows.Forms.TextBox
    Friend WithEvents TxtCodPostal As System.Windows.Forms.TextBox
    Friend WithEvents LblSitio As System.Windows.Forms.Label
    Friend WithEvents TxtLocalidade As System.Windows.Forms.TextBox
    Friend WithEvents LblCodPostal As System.Windows.Forms.Label
    Friend WithEvents TxtMorada As System.Windows.Forms.TextBox
    Friend WithEvents LblLocalidade As System.Windows.Forms.Label
    Friend WithEvents TxtNome2 As System.Windows.Forms.TextBox
    Friend WithEvents LblMorada As System.Windows.Forms.Label
    ''' <summary>
    ''' The grid also has an Enviar column, but it is a text column, not a
    ''' DataGridViewCheckBoxColumn, and nothing in these declarations links it to this CheckBox's
    ''' Boolean Checked value.
    ''' </summary>
    Friend WithEvents ChkEnviar As System.Windows.Forms.CheckBox
    Friend WithEvents TxtNome As System.Windows.Forms.TextBox
    Friend WithEvents TxtCodigo As System.Windows.Forms.TextBox
    Friend WithEvents LblNome As System.Windows.Forms.Label
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents PnlInferiorDir As System.Windows.Forms.Panel
    Friend WithEvents PBEliminar As System.Windows.Forms.PictureBox
    Friend WithEvents PBGuardar As System.Windows.Forms.PictureBox
    Friend WithEvents PBAdicionar As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The Desativo grid column is likewise a text column, so its cells hold values shown as text
    ''' rather than the Checked state of this box.
    ''' </summary>
    Friend WithEvents ChkDesativo As System.Windows.Forms.CheckBox
    Friend WithEvents LblNome2 As System.Windows.Forms.Label
    Friend WithEvents TxtFax As System.Windows.Forms.TextBox
    Friend WithEvents LblFax As System.Windows.Forms.Label
    Friend WithEvents LblData As System.Windows.Forms.Label
    Friend WithEvents TxtEmail As System.Windows.Forms.TextBox
    Friend WithEvents TxtObs As System.Windows.Forms.TextBox
    Friend WithEvents LblEmail As System.Windows.Forms.Label
    Friend WithEvents LblObs As System.Windows.Forms.Label
    Friend WithEvents TxtTlm As System.Windows.Forms.TextBox
    Friend WithEvents TxtNIF As System.Windows.Forms.TextBox
    Friend WithEvents LblTelemovel As System.Windows.Forms.Label
    Friend WithEvents LblNif As System.Windows.Forms.Label
    Friend WithEvents TxtTelefone As System.Windows.Forms.TextBox
    Friend WithEvents TxtProfissao As System.Windows.Forms.TextBox
    Friend WithEvents LblTelefone As System.Windows.Forms.Label
    Friend WithEvents LblProfissao As System.Windows.Forms.Label
    Friend WithEvents TxtCartao As System.Windows.Forms.TextBox
    Friend WithEvents LblCartao As System.Windows.Forms.Label
    ''' <summary>
    ''' TxtSaldo, TxtDesconto, TxtPrazo and the other figure boxes hold only strings, so any numeric
    ''' use needs a parse that can fail on empty or non-numeric input.
    ''' </summary>
    Friend WithEvents TxtSaldo As System.Windows.Forms.TextBox
    Friend WithEvents LblSaldo As System.Windows.Forms.Label
    Friend WithEvents LblLPreco As System.Windows.Forms.Label
    Friend WithEvents TxtLPreco As System.Windows.Forms.TextBox
    Friend WithEvents TxtDesconto As System.Windows.Forms.TextBox
    Friend WithEvents LblDesconto As System.Windows.Forms.Label
    Friend WithEvents TxtPrazo As System.Windows.Forms.TextBox
    Friend WithEvents LblPrazo As System.Windows.Forms.Label
    Friend WithEvents TxtDesc2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtCondPaga As System.Windows.Forms.TextBox
    Friend WithEvents LblDesc2 As System.Windows.Forms.Label
    Friend WithEvents LblCPaga As System.Windows.Forms.Label
    Friend WithEvents TxtDesc1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtClassID As System.Windows.Forms.TextBox
    Friend WithEvents LblDesc1 As System.Windows.Forms.Label
    Friend WithEvents LblClassID As System.Windows.Forms.Label
    ''' <summary>
    ''' A ContextMenuStrip appears only when a control's ContextMenuStrip property points to it. Its
    ''' items in the next two fields show only once they are in its Items collection.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DesselecionarTodosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The three Salubridade boxes share the single label LblSalubridade declared after them.
    ''' </summary>
    Friend WithEvents TxtSalubridade3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtSalubridade2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtSalubridade1 As System.Windows.Forms.TextBox
    Friend WithEvents LblSalubridade As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' TxtGS1Emp and TxtGS1Pais are two boxes, and LblCodPais is the only label declared next to
    ''' them.
    ''' </summary>
    Friend WithEvents TxtGS1Emp As System.Windows.Forms.TextBox
    Friend WithEvents TxtGS1Pais As System.Windows.Forms.TextBox
    Friend WithEvents LblCodPais As System.Windows.Forms.Label
    ''' <summary>
    ''' MonthCalendar1 keeps its own selected date. Nothing in these declarations copies that date
    ''' into TxtData or ties it to BtnCalendario, so any link between them comes from event
    ''' handlers.
    ''' </summary>
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents TxtData As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TxtEmpresa has a grid counterpart in name only: CodEmpresa is a separate column object.
    ''' </summary>
    Friend WithEvents TxtEmpresa As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The column fields that follow are separate objects from the grid. A column appears only once
    ''' it is in DGVClientes.Columns, and its position in that collection sets the display order,
    ''' not the order of these fields.
    ''' </summary>
    Friend WithEvents DGVClientes As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' A column's field name is not its Name property or DataPropertyName, so code that looks up
    ''' DGVClientes.Columns by a string uses the column's Name, and renaming this field does not
    ''' change that lookup.
    ''' </summary>
    Friend WithEvents Codigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodEmpresa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nome As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Enviar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nome2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Morada As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Localidade As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodPostal As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Concelho, Plafond and several columns after it have no TextBox field with a matching name
    ''' among these declarations.
    ''' </summary>
    Friend WithEvents Concelho As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Profissao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Obs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Num_Classe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Des_Classe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Telemovel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Contribuinte As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Telefone As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Fax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Email As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Num_cond_pag As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cond_pag As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Prazo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Desconto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Linha_precos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Saldo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Plafond As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Codprod1 to Codprod3 are three independent columns, and each has its own position in the
    ''' grid's Columns collection.
    ''' </summary>
    Friend WithEvents Codprod1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Codprod2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Codprod3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Valor_cartao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Desativo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Exportado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Iva_caixa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Flg_rec_equi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Num_isencao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Flg_isencao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sel_aux As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Debit_limit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sem_credito As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Anonimo As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The grid shows a CliDate value through the column's cell style, so a DateTime in these cells
    ''' is displayed according to that style's Format, not as typed.
    ''' </summary>
    Friend WithEvents CliDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnCalendario As System.Windows.Forms.Button
    ''' <summary>
    ''' A ToolTip is a Component, not a Control, so it never appears in the form's Controls
    ''' collection. One instance can hold a different text for each control it is given.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' PBReceber and PBEnviar are PictureBoxes as well, so their behavior is limited to mouse
    ''' events handled elsewhere in the class.
    ''' </summary>
    Friend WithEvents PBReceber As System.Windows.Forms.PictureBox
    Friend WithEvents PBEnviar As System.Windows.Forms.PictureBox

#Region "Declarações Do Formulário"
    ''' <summary>
    ''' Idioma is Nothing until a caller assigns it; BaseDados, the database the connection strings
    ''' name, starts as the program's database (MdlGeral.BaseDados).
    ''' </summary>
    Public Idioma As String
    ''' <summary>
    ''' The initializer runs once, when each form instance is created, and copies the current
    ''' MdlGeral.BaseDados string. Reassigning MdlGeral.BaseDados afterwards does not change forms
    ''' that already exist, and setting this field does not change MdlGeral.
    ''' </summary>
    Public BaseDados As String = MdlGeral.BaseDados
    ''' <summary>
    ''' Shared, so every open copy of this form reads and writes the same pair of values, and a
    ''' second window overwrites what the first stored. Both hold 0 until something assigns them.
    ''' </summary>
    Public Shared MouseX As Integer
    ''' <summary>
    ''' Code can read or set these Shared fields as FrmClientes.MouseX and FrmClientes.MouseY
    ''' without any instance. Their values remain after every FrmClientes window has closed.
    ''' </summary>
    Public Shared MouseY As Integer

#End Region

End Class
