Partial Class FrmServidores3
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PnlSuperior = New System.Windows.Forms.Panel()
        Me.LblNome = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PnlSuperiorBlack = New System.Windows.Forms.Panel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.LblCancelar = New System.Windows.Forms.Label()
        Me.PBCancelar = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSReceberVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCancelarVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlEsqPrincipal = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.LblSeccoes = New System.Windows.Forms.Label()
        Me.PBApagarPesquisa = New System.Windows.Forms.PictureBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.LblDescSeccoes = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TxtProcurarSeccoes = New System.Windows.Forms.TextBox()
        Me.LblSelectSec = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LblLojas3 = New System.Windows.Forms.Label()
        Me.LblLojas = New System.Windows.Forms.Label()
        Me.LblLojasSelect = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.LblNovo = New System.Windows.Forms.Label()
        Me.PBGravarBranco = New System.Windows.Forms.PictureBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.PBDelete = New System.Windows.Forms.PictureBox()
        Me.LblDesignServidores = New System.Windows.Forms.Label()
        Me.LblIndicacao = New System.Windows.Forms.Label()
        Me.LblTexto = New System.Windows.Forms.Label()
        Me.PBGravarVermelho = New System.Windows.Forms.PictureBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.PnlDireito = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.LblIndicaCampos = New System.Windows.Forms.Label()
        Me.PnlSuperiorDepart = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.LblGravar = New System.Windows.Forms.Label()
        Me.PBGrava = New System.Windows.Forms.PictureBox()
        Me.LblServidorEsq = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSGravar = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PBMostrarCat = New System.Windows.Forms.PictureBox()
        Me.LblBorder = New System.Windows.Forms.Label()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSTipoServidor = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LblIP = New System.Windows.Forms.Label()
        Me.LblNomeServer = New System.Windows.Forms.Label()
        Me.LblTipoServidor = New System.Windows.Forms.Label()
        Me.LblPorta = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.DGVServidores = New System.Windows.Forms.DataGridView()
        Me.LblSemServidores = New System.Windows.Forms.Label()
        Me.TxtIp = New System.Windows.Forms.TextBox()
        Me.TxtNome = New System.Windows.Forms.TextBox()
        Me.TxtPorta = New System.Windows.Forms.TextBox()
        Me.CmbTipos = New System.Windows.Forms.ComboBox()
        Me.PBMostrarTipos = New System.Windows.Forms.PictureBox()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSMBalanca = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMPOS = New System.Windows.Forms.ToolStripMenuItem()
        Me.PBDeleteServidor = New System.Windows.Forms.PictureBox()
        Me.TimerDelServer = New System.Windows.Forms.Timer(Me.components)
        Me.CmbLojas = New System.Windows.Forms.ComboBox()
        Me.LblNLoja = New System.Windows.Forms.Label()
        Me.PnlMsg = New System.Windows.Forms.Panel()
        Me.lblMsg = New System.Windows.Forms.Label()
        Me.lblSuperior = New System.Windows.Forms.Label()
        Me.PBClose = New System.Windows.Forms.PictureBox()
        Me.BtnSim = New System.Windows.Forms.Button()
        Me.BtnCancelar = New System.Windows.Forms.Button()
        Me.PBNao = New System.Windows.Forms.PictureBox()
        Me.PBEliminar = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape11 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSBorderForm = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape12 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.DGVSeccoes = New System.Windows.Forms.DataGridView()
        Me.NomePosto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Servidor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoServer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LblTipo = New System.Windows.Forms.Label()
        Me.PnlTodos = New System.Windows.Forms.Panel()
        Me.lblMsgTodos = New System.Windows.Forms.Label()
        Me.lblSuperiorTodos = New System.Windows.Forms.Label()
        Me.PBCloseTodos = New System.Windows.Forms.PictureBox()
        Me.BtnSimTodos = New System.Windows.Forms.Button()
        Me.BtnCancelarTodos = New System.Windows.Forms.Button()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer6 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.TipoServidor = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoServidor2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Porta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Terminais = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vazio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Num = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.LblSemTerminais = New System.Windows.Forms.Label()
        Me.LblTipoTerminal = New System.Windows.Forms.Label()
        Me.DGVTerminais = New System.Windows.Forms.DataGridView()
        Me.TipoServidorP = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoServidor22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cash_Desc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cash_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Estado = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Server = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LblTerminais = New System.Windows.Forms.Label()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.LblNomeT = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Panel7, Panel3, Panel4: margens (como em FrmServidores)
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Location = New System.Drawing.Point(1178, 41)
        Me.Panel7.Size = New System.Drawing.Size(22, 501)
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Location = New System.Drawing.Point(0, 41)
        Me.Panel3.Size = New System.Drawing.Size(22, 501)
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Location = New System.Drawing.Point(311, 41)
        Me.Panel4.Size = New System.Drawing.Size(27, 501)
        '
        'PnlSuperior
        '
        Me.PnlSuperior.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.PnlSuperior.Controls.Add(Me.LblNome)
        Me.PnlSuperior.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperior.Name = "PnlSuperior"
        Me.PnlSuperior.Location = New System.Drawing.Point(0, 0)
        Me.PnlSuperior.Size = New System.Drawing.Size(1200, 41)
        '
        'LblNome
        '
        Me.LblNome.BackColor = System.Drawing.Color.Transparent
        Me.LblNome.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNome.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LblNome.Location = New System.Drawing.Point(12, 9)
        Me.LblNome.Name = "LblNome"
        Me.LblNome.Size = New System.Drawing.Size(218, 22)
        Me.LblNome.Text = "SERVIDORES"
        Me.LblNome.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PnlSuperiorBlack
        '
        Me.PnlSuperiorBlack.BackColor = System.Drawing.Color.White
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox4)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblCancelar)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBCancelar)
        Me.PnlSuperiorBlack.Controls.Add(Me.ShapeContainer5)
        Me.PnlSuperiorBlack.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlSuperiorBlack.Name = "PnlSuperiorBlack"
        Me.PnlSuperiorBlack.Location = New System.Drawing.Point(0, 542)
        Me.PnlSuperiorBlack.Size = New System.Drawing.Size(1200, 58)
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Image = My.Resources.Resources.voltar_1_16x16
        Me.PictureBox4.Location = New System.Drawing.Point(33, 19)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(26, 20)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox4.TabStop = False
        '
        'LblCancelar
        '
        Me.LblCancelar.BackColor = System.Drawing.Color.White
        Me.LblCancelar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblCancelar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCancelar.ForeColor = System.Drawing.Color.Black
        Me.LblCancelar.Location = New System.Drawing.Point(53, 19)
        Me.LblCancelar.Name = "LblCancelar"
        Me.LblCancelar.Size = New System.Drawing.Size(73, 19)
        Me.LblCancelar.Text = "VOLTAR"
        Me.LblCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PBCancelar
        '
        Me.PBCancelar.BackColor = System.Drawing.Color.White
        Me.PBCancelar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBCancelar.Location = New System.Drawing.Point(17, 7)
        Me.PBCancelar.Name = "PBCancelar"
        Me.PBCancelar.Size = New System.Drawing.Size(118, 44)
        Me.PBCancelar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBCancelar.TabStop = False
        '
        'ShapeContainer5
        '
        Me.ShapeContainer5.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer5.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSReceberVer, Me.RSCancelarVer})
        Me.ShapeContainer5.Size = New System.Drawing.Size(1200, 58)
        Me.ShapeContainer5.TabStop = False
        Me.RSReceberVer.BorderColor = System.Drawing.Color.White
        Me.RSReceberVer.CornerRadius = 3
        Me.RSReceberVer.Location = New System.Drawing.Point(143, 13)
        Me.RSReceberVer.Name = "RSReceberVer"
        Me.RSReceberVer.Size = New System.Drawing.Size(104, 31)
        Me.RSReceberVer.Visible = False
        Me.RSCancelarVer.BorderColor = System.Drawing.Color.White
        Me.RSCancelarVer.CornerRadius = 3
        Me.RSCancelarVer.Location = New System.Drawing.Point(23, 13)
        Me.RSCancelarVer.Name = "RSCancelarVer"
        Me.RSCancelarVer.Size = New System.Drawing.Size(104, 31)
        Me.RSCancelarVer.Visible = False
        '
        'PnlEsqPrincipal: lista de servidores da secção
        '
        Me.PnlEsqPrincipal.BackColor = System.Drawing.Color.White
        Me.PnlEsqPrincipal.Controls.Add(Me.DGVServidores)
        Me.PnlEsqPrincipal.Controls.Add(Me.LblSemServidores)
        Me.PnlEsqPrincipal.Controls.Add(Me.Panel5)
        Me.PnlEsqPrincipal.Controls.Add(Me.Panel6)
        Me.PnlEsqPrincipal.Controls.Add(Me.Panel11)
        Me.PnlEsqPrincipal.Controls.Add(Me.Panel10)
        Me.PnlEsqPrincipal.Controls.Add(Me.Panel2)
        Me.PnlEsqPrincipal.Dock = System.Windows.Forms.DockStyle.Left
        Me.PnlEsqPrincipal.Name = "PnlEsqPrincipal"
        Me.PnlEsqPrincipal.Location = New System.Drawing.Point(22, 41)
        Me.PnlEsqPrincipal.Size = New System.Drawing.Size(289, 501)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Visible = False
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Visible = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Controls.Add(Me.LblNovo)
        Me.Panel6.Controls.Add(Me.PBGravarBranco)
        Me.Panel6.Controls.Add(Me.PictureBox2)
        Me.Panel6.Controls.Add(Me.PBDelete)
        Me.Panel6.Controls.Add(Me.LblNLoja)
        Me.Panel6.Controls.Add(Me.PictureBox6)
        Me.Panel6.Controls.Add(Me.LblTexto)
        Me.Panel6.Controls.Add(Me.LblIndicacao)
        Me.Panel6.Controls.Add(Me.PBGravarVermelho)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Size = New System.Drawing.Size(289, 95)
        '
        'LblNovo
        '
        Me.LblNovo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblNovo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNovo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.LblNovo.Location = New System.Drawing.Point(216, 14)
        Me.LblNovo.Name = "LblNovo"
        Me.LblNovo.Size = New System.Drawing.Size(46, 19)
        Me.LblNovo.Text = "NOVO"
        Me.LblNovo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBGravarBranco, PictureBox2, PBGravarVermelho
        '
        Me.PBGravarBranco.BackgroundImage = My.Resources.Resources.Novo_Registo_Branco
        Me.PBGravarBranco.Location = New System.Drawing.Point(182, 6)
        Me.PBGravarBranco.Name = "PBGravarBranco"
        Me.PBGravarBranco.Size = New System.Drawing.Size(86, 39)
        Me.PBGravarBranco.TabStop = False
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.Novo_Registo_Vermelho
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox2.Location = New System.Drawing.Point(182, 6)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(88, 40)
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        Me.PBGravarVermelho.BackgroundImage = My.Resources.Resources.Novo_Registo_Vermelho
        Me.PBGravarVermelho.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBGravarVermelho.Location = New System.Drawing.Point(182, 6)
        Me.PBGravarVermelho.Name = "PBGravarVermelho"
        Me.PBGravarVermelho.Size = New System.Drawing.Size(85, 38)
        Me.PBGravarVermelho.TabStop = False
        Me.PBGravarVermelho.Visible = False
        '
        'PBDelete
        '
        Me.PBDelete.BackColor = System.Drawing.Color.White
        Me.PBDelete.Image = My.Resources.Resources.eliminar_16x16_Dark
        Me.PBDelete.Location = New System.Drawing.Point(150, 14)
        Me.PBDelete.Name = "PBDelete"
        Me.PBDelete.Size = New System.Drawing.Size(24, 24)
        Me.PBDelete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDelete.TabStop = False
        Me.PBDelete.Visible = False
        '
        'PictureBox6, LblNLoja: a secção escolhida no organigrama
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.White
        Me.PictureBox6.Image = My.Resources.Resources.loja_24x24_RED
        Me.PictureBox6.Location = New System.Drawing.Point(9, 56)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(30, 27)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox6.TabStop = False
        Me.LblNLoja.BackColor = System.Drawing.Color.White
        Me.LblNLoja.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNLoja.Location = New System.Drawing.Point(44, 57)
        Me.LblNLoja.Name = "LblNLoja"
        Me.LblNLoja.Size = New System.Drawing.Size(223, 29)
        Me.LblNLoja.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTexto, LblIndicacao
        '
        Me.LblTexto.AutoSize = True
        Me.LblTexto.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTexto.Location = New System.Drawing.Point(6, 8)
        Me.LblTexto.Name = "LblTexto"
        Me.LblTexto.Text = "Lista de Servidores"
        Me.LblIndicacao.AutoSize = True
        Me.LblIndicacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIndicacao.Location = New System.Drawing.Point(6, 24)
        Me.LblIndicacao.Name = "LblIndicacao"
        Me.LblIndicacao.Text = "Selecione o servidor a editar"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Location = New System.Drawing.Point(0, 482)
        Me.Panel11.Size = New System.Drawing.Size(289, 19)
        '
        'DGVServidores: TipoServidor, Nome, IP e Porta de SERVIDORES
        '
        Me.DGVServidores.AllowUserToAddRows = False
        Me.DGVServidores.AllowUserToDeleteRows = False
        Me.DGVServidores.AllowUserToResizeColumns = False
        Me.DGVServidores.AllowUserToResizeRows = False
        Me.DGVServidores.BackgroundColor = System.Drawing.Color.White
        Me.DGVServidores.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVServidores.ColumnHeadersVisible = False
        Me.DGVServidores.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TipoServidor, Me.Column6, Me.TipoServidor2, Me.Nome, Me.IP, Me.Porta, Me.Column7, Me.Terminais, Me.Vazio, Me.Column1, Me.Num})
        Me.DGVServidores.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.DGVServidores.DefaultCellStyle.ForeColor = System.Drawing.Color.Black
        Me.DGVServidores.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.DGVServidores.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.DGVServidores.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVServidores.GridColor = System.Drawing.Color.White
        Me.DGVServidores.MultiSelect = False
        Me.DGVServidores.Name = "DGVServidores"
        Me.DGVServidores.Location = New System.Drawing.Point(0, 95)
        Me.DGVServidores.Size = New System.Drawing.Size(289, 387)
        Me.DGVServidores.ReadOnly = True
        Me.DGVServidores.RowHeadersVisible = False
        Me.DGVServidores.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TipoServidor.HeaderText = "TipoServidor"
        Me.TipoServidor.Image = My.Resources.Resources.Servidor_16x16
        Me.TipoServidor.Name = "TipoServidor"
        Me.TipoServidor.Width = 30
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 5
        Me.TipoServidor2.DataPropertyName = "TipoServidor"
        Me.TipoServidor2.Name = "TipoServidor2"
        Me.TipoServidor2.Visible = False
        Me.Nome.DataPropertyName = "Nome"
        Me.Nome.HeaderText = "Nome"
        Me.Nome.Name = "Nome"
        Me.Nome.Width = 110
        Me.IP.DataPropertyName = "IP"
        Me.IP.HeaderText = "IP"
        Me.IP.Name = "IP"
        Me.IP.Width = 100
        Me.Porta.DataPropertyName = "Porta"
        Me.Porta.Name = "Porta"
        Me.Porta.Visible = False
        Me.Column7.Name = "Column7"
        Me.Column7.Visible = False
        Me.Terminais.Name = "Terminais"
        Me.Terminais.Visible = False
        Me.Vazio.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Vazio.Name = "Vazio"
        Me.Column1.Name = "Column1"
        Me.Column1.Visible = False
        Me.Num.Name = "Num"
        Me.Num.Visible = False
        '
        'LblSemServidores
        '
        Me.LblSemServidores.BackColor = System.Drawing.Color.White
        Me.LblSemServidores.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblSemServidores.Font = New System.Drawing.Font("Segoe UI Black", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSemServidores.Name = "LblSemServidores"
        Me.LblSemServidores.Location = New System.Drawing.Point(0, 95)
        Me.LblSemServidores.Size = New System.Drawing.Size(289, 387)
        Me.LblSemServidores.Text = "Não foram encontrados servidores."
        Me.LblSemServidores.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblSemServidores.Visible = False
        '
        'Panel5: pesquisa de secções e lojas, que o código não usa (fica oculta)
        '
        Me.Panel5.Controls.Add(Me.LblSeccoes)
        Me.Panel5.Controls.Add(Me.TxtProcurarSeccoes)
        Me.Panel5.Controls.Add(Me.PBApagarPesquisa)
        Me.Panel5.Controls.Add(Me.LblDescSeccoes)
        Me.Panel5.Controls.Add(Me.LblSelectSec)
        Me.Panel5.Controls.Add(Me.DGVSeccoes)
        Me.Panel5.Controls.Add(Me.LblLojas)
        Me.Panel5.Controls.Add(Me.LblLojas3)
        Me.Panel5.Controls.Add(Me.LblLojasSelect)
        Me.Panel5.Controls.Add(Me.CmbLojas)
        Me.Panel5.Controls.Add(Me.ShapeContainer3)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Location = New System.Drawing.Point(0, 95)
        Me.Panel5.Size = New System.Drawing.Size(289, 150)
        Me.Panel5.Visible = False
        Me.LblSeccoes.Location = New System.Drawing.Point(6, 8)
        Me.LblSeccoes.Name = "LblSeccoes"
        Me.LblSeccoes.Text = "SECÇÕES"
        Me.TxtProcurarSeccoes.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtProcurarSeccoes.Location = New System.Drawing.Point(150, 10)
        Me.TxtProcurarSeccoes.Name = "TxtProcurarSeccoes"
        Me.TxtProcurarSeccoes.Size = New System.Drawing.Size(100, 15)
        Me.PBApagarPesquisa.Location = New System.Drawing.Point(255, 8)
        Me.PBApagarPesquisa.Name = "PBApagarPesquisa"
        Me.PBApagarPesquisa.Size = New System.Drawing.Size(20, 20)
        Me.LblDescSeccoes.Location = New System.Drawing.Point(6, 36)
        Me.LblDescSeccoes.Name = "LblDescSeccoes"
        Me.LblDescSeccoes.Text = "Descrição"
        Me.LblSelectSec.Location = New System.Drawing.Point(200, 36)
        Me.LblSelectSec.Name = "LblSelectSec"
        Me.LblSelectSec.Text = "Selecionar"
        Me.DGVSeccoes.AllowUserToAddRows = False
        Me.DGVSeccoes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NomePosto, Me.Servidor, Me.TipoServer, Me.ID})
        Me.DGVSeccoes.Location = New System.Drawing.Point(6, 56)
        Me.DGVSeccoes.Name = "DGVSeccoes"
        Me.DGVSeccoes.RowHeadersVisible = False
        Me.DGVSeccoes.Size = New System.Drawing.Size(277, 60)
        Me.NomePosto.Name = "NomePosto"
        Me.Servidor.Name = "Servidor"
        Me.TipoServer.Name = "TipoServer"
        Me.ID.Name = "ID"
        Me.LblLojas.Location = New System.Drawing.Point(6, 124)
        Me.LblLojas.Name = "LblLojas"
        Me.LblLojas.Text = "LOJAS"
        Me.LblLojas3.Location = New System.Drawing.Point(60, 124)
        Me.LblLojas3.Name = "LblLojas3"
        Me.LblLojasSelect.Location = New System.Drawing.Point(100, 124)
        Me.LblLojasSelect.Name = "LblLojasSelect"
        Me.CmbLojas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbLojas.Location = New System.Drawing.Point(160, 121)
        Me.CmbLojas.Name = "CmbLojas"
        Me.CmbLojas.Size = New System.Drawing.Size(120, 23)
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape7})
        Me.ShapeContainer3.Size = New System.Drawing.Size(289, 150)
        Me.ShapeContainer3.TabStop = False
        Me.RectangleShape7.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape7.CornerRadius = 2
        Me.RectangleShape7.Location = New System.Drawing.Point(145, 5)
        Me.RectangleShape7.Name = "RectangleShape7"
        Me.RectangleShape7.Size = New System.Drawing.Size(137, 25)
        '
        'PnlDireito: dados do servidor e os seus terminais
        '
        Me.PnlDireito.Controls.Add(Me.Panel1)
        Me.PnlDireito.Controls.Add(Me.PnlSuperiorDepart)
        Me.PnlDireito.Controls.Add(Me.Panel12)
        Me.PnlDireito.Controls.Add(Me.Panel13)
        Me.PnlDireito.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlDireito.Name = "PnlDireito"
        Me.PnlDireito.Location = New System.Drawing.Point(338, 41)
        Me.PnlDireito.Size = New System.Drawing.Size(840, 501)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Visible = False
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Visible = False
        '
        'PnlSuperiorDepart
        '
        Me.PnlSuperiorDepart.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.PnlSuperiorDepart.Controls.Add(Me.LblGravar)
        Me.PnlSuperiorDepart.Controls.Add(Me.PBGrava)
        Me.PnlSuperiorDepart.Controls.Add(Me.LblServidorEsq)
        Me.PnlSuperiorDepart.Controls.Add(Me.ShapeContainer1)
        Me.PnlSuperiorDepart.Controls.Add(Me.PictureBox1)
        Me.PnlSuperiorDepart.Controls.Add(Me.Panel14)
        Me.PnlSuperiorDepart.Controls.Add(Me.Panel15)
        Me.PnlSuperiorDepart.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperiorDepart.Name = "PnlSuperiorDepart"
        Me.PnlSuperiorDepart.Location = New System.Drawing.Point(0, 0)
        Me.PnlSuperiorDepart.Size = New System.Drawing.Size(840, 59)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Visible = False
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Visible = False
        '
        'LblGravar
        '
        Me.LblGravar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblGravar.BackColor = System.Drawing.Color.White
        Me.LblGravar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblGravar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblGravar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.LblGravar.Location = New System.Drawing.Point(760, 18)
        Me.LblGravar.Name = "LblGravar"
        Me.LblGravar.Size = New System.Drawing.Size(55, 19)
        Me.LblGravar.Text = "GRAVAR"
        Me.LblGravar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBGrava
        '
        Me.PBGrava.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBGrava.BackColor = System.Drawing.Color.White
        Me.PBGrava.Image = My.Resources.Resources.gravar_16x16
        Me.PBGrava.Location = New System.Drawing.Point(735, 18)
        Me.PBGrava.Name = "PBGrava"
        Me.PBGrava.Size = New System.Drawing.Size(20, 20)
        Me.PBGrava.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBGrava.TabStop = False
        Me.PBGrava.Visible = False
        '
        'LblServidorEsq
        '
        Me.LblServidorEsq.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.LblServidorEsq.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblServidorEsq.ForeColor = System.Drawing.Color.White
        Me.LblServidorEsq.Location = New System.Drawing.Point(6, 15)
        Me.LblServidorEsq.Name = "LblServidorEsq"
        Me.LblServidorEsq.Size = New System.Drawing.Size(400, 22)
        Me.LblServidorEsq.Text = "Criar Novo Servidor"
        Me.LblServidorEsq.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ShapeContainer1, RSGravar, PictureBox1 (fundo branco do GRAVAR)
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSGravar})
        Me.ShapeContainer1.Size = New System.Drawing.Size(840, 59)
        Me.ShapeContainer1.TabStop = False
        Me.RSGravar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSGravar.BackColor = System.Drawing.Color.White
        Me.RSGravar.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSGravar.BorderColor = System.Drawing.Color.White
        Me.RSGravar.CornerRadius = 4
        Me.RSGravar.Location = New System.Drawing.Point(729, 9)
        Me.RSGravar.Name = "RSGravar"
        Me.RSGravar.Size = New System.Drawing.Size(86, 35)
        Me.RSGravar.Visible = False
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Location = New System.Drawing.Point(729, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(86, 35)
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LblSemTerminais)
        Me.Panel1.Controls.Add(Me.DGVTerminais)
        Me.Panel1.Controls.Add(Me.Panel16)
        Me.Panel1.Controls.Add(Me.Panel8)
        Me.Panel1.Controls.Add(Me.Panel9)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Location = New System.Drawing.Point(0, 59)
        Me.Panel1.Size = New System.Drawing.Size(840, 442)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Visible = False
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Location = New System.Drawing.Point(0, 423)
        Me.Panel8.Size = New System.Drawing.Size(840, 19)
        '
        'Panel9: campos do servidor (como em FrmServidores)
        '
        Me.Panel9.BackColor = System.Drawing.Color.White
        Me.Panel9.Controls.Add(Me.PBDeleteServidor)
        Me.Panel9.Controls.Add(Me.TxtPorta)
        Me.Panel9.Controls.Add(Me.TxtIp)
        Me.Panel9.Controls.Add(Me.TxtNome)
        Me.Panel9.Controls.Add(Me.PBMostrarTipos)
        Me.Panel9.Controls.Add(Me.CmbTipos)
        Me.Panel9.Controls.Add(Me.LblPorta)
        Me.Panel9.Controls.Add(Me.LblIP)
        Me.Panel9.Controls.Add(Me.LblNomeServer)
        Me.Panel9.Controls.Add(Me.LblTipoServidor)
        Me.Panel9.Controls.Add(Me.LblCodigo)
        Me.Panel9.Controls.Add(Me.LblNomeT)
        Me.Panel9.Controls.Add(Me.LblTipo)
        Me.Panel9.Controls.Add(Me.LblTerminais)
        Me.Panel9.Controls.Add(Me.LblIndicaCampos)
        Me.Panel9.Controls.Add(Me.LblTipoTerminal)
        Me.Panel9.Controls.Add(Me.LblDesignServidores)
        Me.Panel9.Controls.Add(Me.Label2)
        Me.Panel9.Controls.Add(Me.Label4)
        Me.Panel9.Controls.Add(Me.LblBorder)
        Me.Panel9.Controls.Add(Me.PBMostrarCat)
        Me.Panel9.Controls.Add(Me.ShapeContainer2)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Size = New System.Drawing.Size(840, 180)
        Me.LblTipoTerminal.Name = "LblTipoTerminal"
        Me.LblTipoTerminal.Visible = False
        Me.LblDesignServidores.Name = "LblDesignServidores"
        Me.LblDesignServidores.Visible = False
        Me.Label2.Name = "Label2"
        Me.Label2.Visible = False
        Me.Label4.Name = "Label4"
        Me.Label4.Visible = False
        Me.LblBorder.Name = "LblBorder"
        Me.LblBorder.Visible = False
        Me.PBMostrarCat.Name = "PBMostrarCat"
        Me.PBMostrarCat.Visible = False
        '
        'PBDeleteServidor
        '
        Me.PBDeleteServidor.BackColor = System.Drawing.Color.White
        Me.PBDeleteServidor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDeleteServidor.Image = My.Resources.Resources.eliminar_16x16_Dark
        Me.PBDeleteServidor.Location = New System.Drawing.Point(702, 61)
        Me.PBDeleteServidor.Name = "PBDeleteServidor"
        Me.PBDeleteServidor.Size = New System.Drawing.Size(24, 24)
        Me.PBDeleteServidor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDeleteServidor.TabStop = False
        Me.PBDeleteServidor.Visible = False
        '
        'TxtPorta, TxtIp, TxtNome
        '
        Me.TxtPorta.BackColor = System.Drawing.Color.White
        Me.TxtPorta.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtPorta.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPorta.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtPorta.Location = New System.Drawing.Point(561, 65)
        Me.TxtPorta.MaxLength = 10
        Me.TxtPorta.Name = "TxtPorta"
        Me.TxtPorta.Size = New System.Drawing.Size(127, 18)
        Me.TxtPorta.TabIndex = 3
        Me.TxtIp.BackColor = System.Drawing.Color.White
        Me.TxtIp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtIp.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtIp.Location = New System.Drawing.Point(355, 65)
        Me.TxtIp.MaxLength = 20
        Me.TxtIp.Name = "TxtIp"
        Me.TxtIp.Size = New System.Drawing.Size(166, 18)
        Me.TxtIp.TabIndex = 2
        Me.TxtNome.BackColor = System.Drawing.Color.White
        Me.TxtNome.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtNome.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNome.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtNome.Location = New System.Drawing.Point(187, 63)
        Me.TxtNome.MaxLength = 20
        Me.TxtNome.Name = "TxtNome"
        Me.TxtNome.Size = New System.Drawing.Size(124, 18)
        Me.TxtNome.TabIndex = 1
        '
        'PBMostrarTipos, CmbTipos (desenhado com ImageList1)
        '
        Me.PBMostrarTipos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMostrarTipos.Image = My.Resources.Resources.baixo_10x10
        Me.PBMostrarTipos.Location = New System.Drawing.Point(124, 57)
        Me.PBMostrarTipos.Name = "PBMostrarTipos"
        Me.PBMostrarTipos.Size = New System.Drawing.Size(26, 28)
        Me.PBMostrarTipos.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMostrarTipos.TabStop = False
        Me.CmbTipos.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.CmbTipos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbTipos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbTipos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbTipos.Location = New System.Drawing.Point(18, 60)
        Me.CmbTipos.Name = "CmbTipos"
        Me.CmbTipos.Size = New System.Drawing.Size(130, 23)
        Me.CmbTipos.TabIndex = 0
        Me.CmbTipos.Tag = ""
        '
        'LblPorta, LblIP, LblNomeServer, LblTipoServidor, LblCodigo, LblNomeT, LblTipo, LblTerminais, LblIndicaCampos
        '
        Me.LblPorta.AutoSize = True
        Me.LblPorta.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPorta.Location = New System.Drawing.Point(555, 38)
        Me.LblPorta.Name = "LblPorta"
        Me.LblPorta.Text = "Porta Ligação Externa"
        Me.LblIP.AutoSize = True
        Me.LblIP.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIP.Location = New System.Drawing.Point(348, 40)
        Me.LblIP.Name = "LblIP"
        Me.LblIP.Text = "IP Interno"
        Me.LblNomeServer.AutoSize = True
        Me.LblNomeServer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomeServer.Location = New System.Drawing.Point(181, 38)
        Me.LblNomeServer.Name = "LblNomeServer"
        Me.LblNomeServer.Text = "Nome"
        Me.LblTipoServidor.AutoSize = True
        Me.LblTipoServidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTipoServidor.Location = New System.Drawing.Point(13, 38)
        Me.LblTipoServidor.Name = "LblTipoServidor"
        Me.LblTipoServidor.Text = "Tipo Servidor"
        Me.LblCodigo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(221, 151)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.Text = "Código"
        Me.LblNomeT.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomeT.Location = New System.Drawing.Point(131, 151)
        Me.LblNomeT.Name = "LblNomeT"
        Me.LblNomeT.Size = New System.Drawing.Size(40, 15)
        Me.LblNomeT.Text = "Nome"
        Me.LblTipo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTipo.Location = New System.Drawing.Point(8, 151)
        Me.LblTipo.Name = "LblTipo"
        Me.LblTipo.Size = New System.Drawing.Size(96, 15)
        Me.LblTipo.Text = "Tipo de Terminal"
        Me.LblTerminais.AutoSize = True
        Me.LblTerminais.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTerminais.Location = New System.Drawing.Point(8, 113)
        Me.LblTerminais.Name = "LblTerminais"
        Me.LblTerminais.Text = "Terminais"
        Me.LblIndicaCampos.AutoSize = True
        Me.LblIndicaCampos.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIndicaCampos.Location = New System.Drawing.Point(6, 8)
        Me.LblIndicaCampos.Name = "LblIndicaCampos"
        Me.LblIndicaCampos.Text = "Preencha os campos que se seguem para criar o Servidor"
        '
        'ShapeContainer2: molduras dos campos
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape3, Me.RectangleShape2, Me.RectangleShape1, Me.RSTipoServidor})
        Me.ShapeContainer2.Size = New System.Drawing.Size(840, 180)
        Me.ShapeContainer2.TabStop = False
        Me.RectangleShape3.BackColor = System.Drawing.Color.White
        Me.RectangleShape3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape3.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape3.CornerRadius = 2
        Me.RectangleShape3.Location = New System.Drawing.Point(555, 57)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(137, 32)
        Me.RectangleShape2.BackColor = System.Drawing.Color.White
        Me.RectangleShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape2.CornerRadius = 2
        Me.RectangleShape2.Location = New System.Drawing.Point(349, 57)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(177, 32)
        Me.RectangleShape1.BackColor = System.Drawing.Color.White
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape1.CornerRadius = 2
        Me.RectangleShape1.Location = New System.Drawing.Point(181, 56)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(137, 32)
        Me.RSTipoServidor.BackColor = System.Drawing.Color.White
        Me.RSTipoServidor.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSTipoServidor.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSTipoServidor.CornerRadius = 2
        Me.RSTipoServidor.Location = New System.Drawing.Point(14, 55)
        Me.RSTipoServidor.Name = "RSTipoServidor"
        Me.RSTipoServidor.Size = New System.Drawing.Size(137, 32)
        '
        'DGVTerminais: as caixas (BM5CAIXAIP) do servidor
        '
        Me.DGVTerminais.AllowUserToAddRows = False
        Me.DGVTerminais.AllowUserToDeleteRows = False
        Me.DGVTerminais.AllowUserToResizeColumns = False
        Me.DGVTerminais.AllowUserToResizeRows = False
        Me.DGVTerminais.BackgroundColor = System.Drawing.Color.White
        Me.DGVTerminais.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVTerminais.ColumnHeadersVisible = False
        Me.DGVTerminais.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TipoServidorP, Me.DataGridViewTextBoxColumn2, Me.TipoServidor22, Me.Column2, Me.Cash_Desc, Me.Column3, Me.Cash_ID, Me.Column4, Me.Estado, Me.Server})
        Me.DGVTerminais.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.DGVTerminais.DefaultCellStyle.ForeColor = System.Drawing.Color.Black
        Me.DGVTerminais.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.DGVTerminais.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.DGVTerminais.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVTerminais.GridColor = System.Drawing.Color.White
        Me.DGVTerminais.Name = "DGVTerminais"
        Me.DGVTerminais.Location = New System.Drawing.Point(0, 180)
        Me.DGVTerminais.Size = New System.Drawing.Size(840, 243)
        Me.DGVTerminais.ReadOnly = True
        Me.DGVTerminais.RowHeadersVisible = False
        Me.DGVTerminais.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TipoServidorP.DataPropertyName = "TIPOSERVIDOR"
        Me.TipoServidorP.Name = "TipoServidorP"
        Me.TipoServidorP.Width = 30
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 5
        Me.TipoServidor22.Name = "TipoServidor22"
        Me.TipoServidor22.Width = 70
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 26
        Me.Cash_Desc.DataPropertyName = "CASH_DESC"
        Me.Cash_Desc.Name = "Cash_Desc"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 5
        Me.Cash_ID.DataPropertyName = "CASH_ID"
        Me.Cash_ID.Name = "Cash_ID"
        Me.Column4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column4.Name = "Column4"
        Me.Estado.Name = "Estado"
        Me.Estado.Visible = False
        Me.Server.DataPropertyName = "SERVIDOR"
        Me.Server.Name = "Server"
        Me.Server.Visible = False
        '
        'LblSemTerminais
        '
        Me.LblSemTerminais.BackColor = System.Drawing.Color.White
        Me.LblSemTerminais.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblSemTerminais.Font = New System.Drawing.Font("Segoe UI Black", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSemTerminais.Name = "LblSemTerminais"
        Me.LblSemTerminais.Location = New System.Drawing.Point(0, 180)
        Me.LblSemTerminais.Size = New System.Drawing.Size(840, 243)
        Me.LblSemTerminais.Text = "Não foram encontrados terminais. Deverá adicionar um Servidor."
        Me.LblSemTerminais.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ImageList1: Balança (0) e POS (1) para CmbTipos
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(24, 24)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.Add(My.Resources.Resources.Balanca_Servidor_16x16)
        Me.ImageList1.Images.Add(My.Resources.Resources.POS_servidor_16x16)
        '
        'ContextMenuStrip1, TSMBalanca, TSMPOS
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMBalanca, Me.TSMPOS})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.TSMBalanca.Image = My.Resources.Resources.Balanca_Servidor_16x16_Preto
        Me.TSMBalanca.Name = "TSMBalanca"
        Me.TSMBalanca.Text = "Balança"
        Me.TSMPOS.Image = My.Resources.Resources.POS_servidor_16x16_Preto
        Me.TSMPOS.Name = "TSMPOS"
        Me.TSMPOS.Text = "POS"
        '
        'PnlMsg: painel de confirmação (oculto)
        '
        Me.PnlMsg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PnlMsg.BackColor = System.Drawing.Color.White
        Me.PnlMsg.Controls.Add(Me.lblMsg)
        Me.PnlMsg.Controls.Add(Me.lblSuperior)
        Me.PnlMsg.Controls.Add(Me.PBClose)
        Me.PnlMsg.Controls.Add(Me.BtnSim)
        Me.PnlMsg.Controls.Add(Me.BtnCancelar)
        Me.PnlMsg.Controls.Add(Me.PBNao)
        Me.PnlMsg.Controls.Add(Me.PBEliminar)
        Me.PnlMsg.Controls.Add(Me.ShapeContainer4)
        Me.PnlMsg.Location = New System.Drawing.Point(398, 206)
        Me.PnlMsg.Name = "PnlMsg"
        Me.PnlMsg.Size = New System.Drawing.Size(403, 188)
        Me.PnlMsg.Visible = False
        Me.lblMsg.BackColor = System.Drawing.Color.White
        Me.lblMsg.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.Location = New System.Drawing.Point(24, 42)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(338, 82)
        Me.lblSuperior.BackColor = System.Drawing.Color.White
        Me.lblSuperior.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSuperior.Location = New System.Drawing.Point(20, 5)
        Me.lblSuperior.Name = "lblSuperior"
        Me.lblSuperior.Size = New System.Drawing.Size(322, 20)
        Me.PBClose.Image = My.Resources.Resources.cancelar_12x12_Black
        Me.PBClose.Location = New System.Drawing.Point(371, 5)
        Me.PBClose.Name = "PBClose"
        Me.PBClose.Size = New System.Drawing.Size(20, 20)
        Me.PBClose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.BtnSim.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSim.Location = New System.Drawing.Point(286, 144)
        Me.BtnSim.Name = "BtnSim"
        Me.BtnSim.Size = New System.Drawing.Size(103, 30)
        Me.BtnSim.Text = "ELIMINAR"
        Me.BtnCancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCancelar.Location = New System.Drawing.Point(20, 143)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.Size = New System.Drawing.Size(104, 30)
        Me.BtnCancelar.Text = "CANCELAR"
        Me.PBNao.Name = "PBNao"
        Me.PBNao.Visible = False
        Me.PBEliminar.Name = "PBEliminar"
        Me.PBEliminar.Visible = False
        Me.ShapeContainer4.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape11, Me.RSBorderForm, Me.RectangleShape12})
        Me.ShapeContainer4.Size = New System.Drawing.Size(403, 188)
        Me.ShapeContainer4.TabStop = False
        Me.RectangleShape11.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape11.Location = New System.Drawing.Point(1, 30)
        Me.RectangleShape11.Name = "RectangleShape11"
        Me.RectangleShape11.Size = New System.Drawing.Size(400, 0)
        Me.RSBorderForm.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSBorderForm.CornerRadius = 3
        Me.RSBorderForm.Location = New System.Drawing.Point(0, 0)
        Me.RSBorderForm.Name = "RSBorderForm"
        Me.RSBorderForm.Size = New System.Drawing.Size(401, 186)
        Me.RectangleShape12.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape12.Location = New System.Drawing.Point(1, 132)
        Me.RectangleShape12.Name = "RectangleShape12"
        Me.RectangleShape12.Size = New System.Drawing.Size(400, 0)
        '
        'PnlTodos: painel de confirmação para todos (oculto)
        '
        Me.PnlTodos.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PnlTodos.BackColor = System.Drawing.Color.White
        Me.PnlTodos.Controls.Add(Me.lblMsgTodos)
        Me.PnlTodos.Controls.Add(Me.lblSuperiorTodos)
        Me.PnlTodos.Controls.Add(Me.PBCloseTodos)
        Me.PnlTodos.Controls.Add(Me.BtnSimTodos)
        Me.PnlTodos.Controls.Add(Me.BtnCancelarTodos)
        Me.PnlTodos.Controls.Add(Me.PictureBox5)
        Me.PnlTodos.Controls.Add(Me.ShapeContainer6)
        Me.PnlTodos.Location = New System.Drawing.Point(398, 206)
        Me.PnlTodos.Name = "PnlTodos"
        Me.PnlTodos.Size = New System.Drawing.Size(403, 188)
        Me.PnlTodos.Visible = False
        Me.lblMsgTodos.BackColor = System.Drawing.Color.White
        Me.lblMsgTodos.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsgTodos.Location = New System.Drawing.Point(24, 42)
        Me.lblMsgTodos.Name = "lblMsgTodos"
        Me.lblMsgTodos.Size = New System.Drawing.Size(338, 82)
        Me.lblSuperiorTodos.BackColor = System.Drawing.Color.White
        Me.lblSuperiorTodos.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSuperiorTodos.Location = New System.Drawing.Point(20, 5)
        Me.lblSuperiorTodos.Name = "lblSuperiorTodos"
        Me.lblSuperiorTodos.Size = New System.Drawing.Size(322, 20)
        Me.PBCloseTodos.Image = My.Resources.Resources.cancelar_12x12_Black
        Me.PBCloseTodos.Location = New System.Drawing.Point(371, 5)
        Me.PBCloseTodos.Name = "PBCloseTodos"
        Me.PBCloseTodos.Size = New System.Drawing.Size(20, 20)
        Me.PBCloseTodos.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.BtnSimTodos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSimTodos.Location = New System.Drawing.Point(286, 144)
        Me.BtnSimTodos.Name = "BtnSimTodos"
        Me.BtnSimTodos.Size = New System.Drawing.Size(103, 30)
        Me.BtnSimTodos.Text = "ELIMINAR"
        Me.BtnCancelarTodos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCancelarTodos.Location = New System.Drawing.Point(20, 143)
        Me.BtnCancelarTodos.Name = "BtnCancelarTodos"
        Me.BtnCancelarTodos.Size = New System.Drawing.Size(104, 30)
        Me.BtnCancelarTodos.Text = "CANCELAR"
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Visible = False
        Me.ShapeContainer6.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer6.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer6.Name = "ShapeContainer6"
        Me.ShapeContainer6.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape4, Me.RectangleShape5, Me.RectangleShape6})
        Me.ShapeContainer6.Size = New System.Drawing.Size(403, 188)
        Me.ShapeContainer6.TabStop = False
        Me.RectangleShape4.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape4.Location = New System.Drawing.Point(1, 30)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(400, 0)
        Me.RectangleShape5.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape5.CornerRadius = 3
        Me.RectangleShape5.Location = New System.Drawing.Point(0, 0)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(401, 186)
        Me.RectangleShape6.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape6.Location = New System.Drawing.Point(1, 132)
        Me.RectangleShape6.Name = "RectangleShape6"
        Me.RectangleShape6.Size = New System.Drawing.Size(400, 0)
        '
        'FrmServidores3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1200, 600)
        Me.Controls.Add(Me.PnlMsg)
        Me.Controls.Add(Me.PnlTodos)
        Me.Controls.Add(Me.PnlDireito)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.PnlEsqPrincipal)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.PnlSuperior)
        Me.Controls.Add(Me.PnlSuperiorBlack)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmServidores3"
        Me.Text = "FrmServidores3"
        Me.ResumeLayout(False)

    End Sub
End Class
