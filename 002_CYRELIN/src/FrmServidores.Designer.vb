Partial Class FrmServidores
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmServidores))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PnlSuperior = New System.Windows.Forms.Panel()
        Me.LblNome = New System.Windows.Forms.Label()
        Me.PnlSuperiorBlack = New System.Windows.Forms.Panel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.LblVoltar = New System.Windows.Forms.Label()
        Me.PBCancelar = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSVoltarVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCancelarVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlEsqPrincipal = New System.Windows.Forms.Panel()
        Me.PnlEsquerdo = New System.Windows.Forms.Panel()
        Me.LblTipoPOS = New System.Windows.Forms.Label()
        Me.LblTipoBal = New System.Windows.Forms.Label()
        Me.LblPortaPOS = New System.Windows.Forms.Label()
        Me.LblPortaBal = New System.Windows.Forms.Label()
        Me.LblIPControlo2 = New System.Windows.Forms.Label()
        Me.LblIPControlo = New System.Windows.Forms.Label()
        Me.PBFundoAmarelo = New System.Windows.Forms.PictureBox()
        Me.PBFundoVermelho = New System.Windows.Forms.PictureBox()
        Me.LblCountVermelhoPOS = New System.Windows.Forms.Label()
        Me.LblCountVerdePOS = New System.Windows.Forms.Label()
        Me.LblCountVermelhoTer = New System.Windows.Forms.Label()
        Me.LblCountVerdeTer = New System.Windows.Forms.Label()
        Me.PBGreyTerminal = New System.Windows.Forms.PictureBox()
        Me.PBGreyPOS = New System.Windows.Forms.PictureBox()
        Me.PBVermelhoPOS = New System.Windows.Forms.PictureBox()
        Me.PBVerdePOS = New System.Windows.Forms.PictureBox()
        Me.PBVermelhoTerminal = New System.Windows.Forms.PictureBox()
        Me.PBVerdeTerminal = New System.Windows.Forms.PictureBox()
        Me.LblServer = New System.Windows.Forms.Label()
        Me.LblServerBal = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.LblContador = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.LblNovo = New System.Windows.Forms.Label()
        Me.PBGravarBranco = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LblNDepartamento = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LblDepartamento = New System.Windows.Forms.Label()
        Me.LblNLoja = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.LblDaLoja = New System.Windows.Forms.Label()
        Me.LblTexto = New System.Windows.Forms.Label()
        Me.LblIndicacao = New System.Windows.Forms.Label()
        Me.PBGravarVermelho = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSServidoresAmar = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSServidoresVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSPnl2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSPnl1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PnlDireito = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DGVTerminais = New System.Windows.Forms.DataGridView()
        Me.TipoServidor = New System.Windows.Forms.DataGridViewImageColumn()
        Me.TipoServidor2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cash_Desc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cash_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Estado = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Server = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.PBDeleteServidor = New System.Windows.Forms.PictureBox()
        Me.LblOnOff = New System.Windows.Forms.Label()
        Me.TxtPorta = New System.Windows.Forms.TextBox()
        Me.TxtIp = New System.Windows.Forms.TextBox()
        Me.TxtNome = New System.Windows.Forms.TextBox()
        Me.PBMostrarTipos = New System.Windows.Forms.PictureBox()
        Me.CmbTipos = New System.Windows.Forms.ComboBox()
        Me.LblPorta = New System.Windows.Forms.Label()
        Me.LblIP = New System.Windows.Forms.Label()
        Me.LblNomeServer = New System.Windows.Forms.Label()
        Me.LblTipoServidor = New System.Windows.Forms.Label()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.LblNomeT = New System.Windows.Forms.Label()
        Me.LblTipo = New System.Windows.Forms.Label()
        Me.LblTerminais = New System.Windows.Forms.Label()
        Me.LblIndic = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSTipoServidor = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlSuperiorFamilia = New System.Windows.Forms.Panel()
        Me.LblGravar = New System.Windows.Forms.Label()
        Me.PBGrava = New System.Windows.Forms.PictureBox()
        Me.LblServidoresEsq = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSGravar = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PBAllEmpresas = New System.Windows.Forms.PictureBox()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSMBalanca = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMPOS = New System.Windows.Forms.ToolStripMenuItem()
        Me.TimerDelServer = New System.Windows.Forms.Timer(Me.components)
        Me.LblSemTerminais = New System.Windows.Forms.Label()
        Me.PnlSuperior.SuspendLayout()
        Me.PnlSuperiorBlack.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEsqPrincipal.SuspendLayout()
        Me.PnlEsquerdo.SuspendLayout()
        CType(Me.PBFundoAmarelo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBFundoVermelho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGreyTerminal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGreyPOS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBVermelhoPOS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBVerdePOS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBVermelhoTerminal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBVerdeTerminal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.PBGravarBranco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGravarVermelho, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlDireito.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.DGVTerminais, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.PBDeleteServidor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMostrarTipos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlSuperiorFamilia.SuspendLayout()
        CType(Me.PBGrava, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBAllEmpresas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel7.Location = New System.Drawing.Point(1178, 41)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(22, 501)
        Me.Panel7.TabIndex = 104
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(0, 41)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(22, 501)
        Me.Panel3.TabIndex = 103
        '
        'PnlSuperior
        '
        Me.PnlSuperior.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.PnlSuperior.Controls.Add(Me.LblNome)
        Me.PnlSuperior.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperior.Location = New System.Drawing.Point(0, 0)
        Me.PnlSuperior.Name = "PnlSuperior"
        Me.PnlSuperior.Size = New System.Drawing.Size(1200, 41)
        Me.PnlSuperior.TabIndex = 102
        '
        'LblNome
        '
        Me.LblNome.BackColor = System.Drawing.Color.Transparent
        Me.LblNome.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNome.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LblNome.Location = New System.Drawing.Point(12, 9)
        Me.LblNome.Name = "LblNome"
        Me.LblNome.Size = New System.Drawing.Size(218, 22)
        Me.LblNome.TabIndex = 91
        Me.LblNome.Text = "SERVIDORES"
        Me.LblNome.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PnlSuperiorBlack
        '
        Me.PnlSuperiorBlack.BackColor = System.Drawing.Color.White
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox4)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblVoltar)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBCancelar)
        Me.PnlSuperiorBlack.Controls.Add(Me.ShapeContainer5)
        Me.PnlSuperiorBlack.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlSuperiorBlack.Location = New System.Drawing.Point(0, 542)
        Me.PnlSuperiorBlack.Name = "PnlSuperiorBlack"
        Me.PnlSuperiorBlack.Size = New System.Drawing.Size(1200, 58)
        Me.PnlSuperiorBlack.TabIndex = 101
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.ErrorImage = Nothing
        Me.PictureBox4.Image = My.Resources.Resources.voltar_1_16x16
        Me.PictureBox4.Location = New System.Drawing.Point(33, 19)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(26, 20)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox4.TabIndex = 173
        Me.PictureBox4.TabStop = False
        '
        'LblVoltar
        '
        Me.LblVoltar.BackColor = System.Drawing.Color.White
        Me.LblVoltar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblVoltar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVoltar.ForeColor = System.Drawing.Color.Black
        Me.LblVoltar.Location = New System.Drawing.Point(53, 19)
        Me.LblVoltar.Name = "LblVoltar"
        Me.LblVoltar.Size = New System.Drawing.Size(73, 19)
        Me.LblVoltar.TabIndex = 165
        Me.LblVoltar.Text = "VOLTAR"
        Me.LblVoltar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PBCancelar
        '
        Me.PBCancelar.BackColor = System.Drawing.Color.White
        Me.PBCancelar.BackgroundImage = CType(resources.GetObject("PBCancelar.BackgroundImage"), System.Drawing.Image)
        Me.PBCancelar.Location = New System.Drawing.Point(17, 7)
        Me.PBCancelar.Name = "PBCancelar"
        Me.PBCancelar.Size = New System.Drawing.Size(118, 44)
        Me.PBCancelar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBCancelar.TabIndex = 170
        Me.PBCancelar.TabStop = False
        '
        'ShapeContainer5
        '
        Me.ShapeContainer5.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer5.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSVoltarVer, Me.RSCancelarVer})
        Me.ShapeContainer5.Size = New System.Drawing.Size(1200, 58)
        Me.ShapeContainer5.TabIndex = 176
        Me.ShapeContainer5.TabStop = False
        '
        'RSVoltarVer
        '
        Me.RSVoltarVer.BorderColor = System.Drawing.Color.White
        Me.RSVoltarVer.CornerRadius = 3
        Me.RSVoltarVer.Location = New System.Drawing.Point(23, 12)
        Me.RSVoltarVer.Name = "RSVoltarVer"
        Me.RSVoltarVer.Size = New System.Drawing.Size(105, 32)
        Me.RSVoltarVer.Visible = False
        '
        'RSCancelarVer
        '
        Me.RSCancelarVer.BorderColor = System.Drawing.Color.White
        Me.RSCancelarVer.CornerRadius = 3
        Me.RSCancelarVer.Location = New System.Drawing.Point(23, 13)
        Me.RSCancelarVer.Name = "RSCancelarVer"
        Me.RSCancelarVer.Size = New System.Drawing.Size(104, 31)
        Me.RSCancelarVer.Visible = False
        '
        'PnlEsqPrincipal
        '
        Me.PnlEsqPrincipal.BackColor = System.Drawing.Color.White
        Me.PnlEsqPrincipal.Controls.Add(Me.PnlEsquerdo)
        Me.PnlEsqPrincipal.Dock = System.Windows.Forms.DockStyle.Left
        Me.PnlEsqPrincipal.Location = New System.Drawing.Point(22, 41)
        Me.PnlEsqPrincipal.Name = "PnlEsqPrincipal"
        Me.PnlEsqPrincipal.Size = New System.Drawing.Size(289, 501)
        Me.PnlEsqPrincipal.TabIndex = 105
        '
        'PnlEsquerdo
        '
        Me.PnlEsquerdo.Controls.Add(Me.LblTipoPOS)
        Me.PnlEsquerdo.Controls.Add(Me.LblTipoBal)
        Me.PnlEsquerdo.Controls.Add(Me.LblPortaPOS)
        Me.PnlEsquerdo.Controls.Add(Me.LblPortaBal)
        Me.PnlEsquerdo.Controls.Add(Me.LblIPControlo2)
        Me.PnlEsquerdo.Controls.Add(Me.LblIPControlo)
        Me.PnlEsquerdo.Controls.Add(Me.PBFundoAmarelo)
        Me.PnlEsquerdo.Controls.Add(Me.PBFundoVermelho)
        Me.PnlEsquerdo.Controls.Add(Me.LblCountVermelhoPOS)
        Me.PnlEsquerdo.Controls.Add(Me.LblCountVerdePOS)
        Me.PnlEsquerdo.Controls.Add(Me.LblCountVermelhoTer)
        Me.PnlEsquerdo.Controls.Add(Me.LblCountVerdeTer)
        Me.PnlEsquerdo.Controls.Add(Me.PBGreyTerminal)
        Me.PnlEsquerdo.Controls.Add(Me.PBGreyPOS)
        Me.PnlEsquerdo.Controls.Add(Me.PBVermelhoPOS)
        Me.PnlEsquerdo.Controls.Add(Me.PBVerdePOS)
        Me.PnlEsquerdo.Controls.Add(Me.PBVermelhoTerminal)
        Me.PnlEsquerdo.Controls.Add(Me.PBVerdeTerminal)
        Me.PnlEsquerdo.Controls.Add(Me.LblServer)
        Me.PnlEsquerdo.Controls.Add(Me.LblServerBal)
        Me.PnlEsquerdo.Controls.Add(Me.Panel11)
        Me.PnlEsquerdo.Controls.Add(Me.Panel6)
        Me.PnlEsquerdo.Controls.Add(Me.ShapeContainer3)
        Me.PnlEsquerdo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlEsquerdo.Location = New System.Drawing.Point(0, 0)
        Me.PnlEsquerdo.Name = "PnlEsquerdo"
        Me.PnlEsquerdo.Size = New System.Drawing.Size(289, 501)
        Me.PnlEsquerdo.TabIndex = 159
        '
        'LblTipoPOS
        '
        Me.LblTipoPOS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTipoPOS.Location = New System.Drawing.Point(82, 456)
        Me.LblTipoPOS.Name = "LblTipoPOS"
        Me.LblTipoPOS.Size = New System.Drawing.Size(181, 18)
        Me.LblTipoPOS.TabIndex = 189
        Me.LblTipoPOS.Text = "111.222.333"
        Me.LblTipoPOS.Visible = False
        '
        'LblTipoBal
        '
        Me.LblTipoBal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTipoBal.Location = New System.Drawing.Point(82, 210)
        Me.LblTipoBal.Name = "LblTipoBal"
        Me.LblTipoBal.Size = New System.Drawing.Size(181, 18)
        Me.LblTipoBal.TabIndex = 188
        Me.LblTipoBal.Text = "111.222.333"
        Me.LblTipoBal.Visible = False
        '
        'LblPortaPOS
        '
        Me.LblPortaPOS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPortaPOS.Location = New System.Drawing.Point(82, 438)
        Me.LblPortaPOS.Name = "LblPortaPOS"
        Me.LblPortaPOS.Size = New System.Drawing.Size(181, 18)
        Me.LblPortaPOS.TabIndex = 187
        Me.LblPortaPOS.Text = "111.222.333"
        Me.LblPortaPOS.Visible = False
        '
        'LblPortaBal
        '
        Me.LblPortaBal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPortaBal.Location = New System.Drawing.Point(82, 230)
        Me.LblPortaBal.Name = "LblPortaBal"
        Me.LblPortaBal.Size = New System.Drawing.Size(181, 18)
        Me.LblPortaBal.TabIndex = 186
        Me.LblPortaBal.Text = "111.222.333"
        Me.LblPortaBal.Visible = False
        '
        'LblIPControlo2
        '
        Me.LblIPControlo2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIPControlo2.Location = New System.Drawing.Point(86, 378)
        Me.LblIPControlo2.Name = "LblIPControlo2"
        Me.LblIPControlo2.Size = New System.Drawing.Size(181, 18)
        Me.LblIPControlo2.TabIndex = 185
        Me.LblIPControlo2.Text = "111.222.333"
        Me.LblIPControlo2.Visible = False
        '
        'LblIPControlo
        '
        Me.LblIPControlo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIPControlo.Location = New System.Drawing.Point(86, 277)
        Me.LblIPControlo.Name = "LblIPControlo"
        Me.LblIPControlo.Size = New System.Drawing.Size(181, 18)
        Me.LblIPControlo.TabIndex = 184
        Me.LblIPControlo.Text = "111.222.333"
        Me.LblIPControlo.Visible = False
        '
        'PBFundoAmarelo
        '
        Me.PBFundoAmarelo.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.PBFundoAmarelo.Image = My.Resources.Resources.POS_servidor_36x36_Branco
        Me.PBFundoAmarelo.Location = New System.Drawing.Point(29, 368)
        Me.PBFundoAmarelo.Name = "PBFundoAmarelo"
        Me.PBFundoAmarelo.Size = New System.Drawing.Size(41, 52)
        Me.PBFundoAmarelo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBFundoAmarelo.TabIndex = 183
        Me.PBFundoAmarelo.TabStop = False
        Me.PBFundoAmarelo.Visible = False
        '
        'PBFundoVermelho
        '
        Me.PBFundoVermelho.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.PBFundoVermelho.Image = My.Resources.Resources.Balanca_Servidor_36x36_Branco
        Me.PBFundoVermelho.Location = New System.Drawing.Point(29, 264)
        Me.PBFundoVermelho.Name = "PBFundoVermelho"
        Me.PBFundoVermelho.Size = New System.Drawing.Size(41, 52)
        Me.PBFundoVermelho.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBFundoVermelho.TabIndex = 177
        Me.PBFundoVermelho.TabStop = False
        Me.PBFundoVermelho.Visible = False
        '
        'LblCountVermelhoPOS
        '
        Me.LblCountVermelhoPOS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCountVermelhoPOS.Location = New System.Drawing.Point(199, 399)
        Me.LblCountVermelhoPOS.Name = "LblCountVermelhoPOS"
        Me.LblCountVermelhoPOS.Size = New System.Drawing.Size(26, 27)
        Me.LblCountVermelhoPOS.TabIndex = 182
        Me.LblCountVermelhoPOS.Text = "0"
        Me.LblCountVermelhoPOS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblCountVermelhoPOS.Visible = False
        '
        'LblCountVerdePOS
        '
        Me.LblCountVerdePOS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCountVerdePOS.Location = New System.Drawing.Point(116, 399)
        Me.LblCountVerdePOS.Name = "LblCountVerdePOS"
        Me.LblCountVerdePOS.Size = New System.Drawing.Size(26, 27)
        Me.LblCountVerdePOS.TabIndex = 182
        Me.LblCountVerdePOS.Text = "0"
        Me.LblCountVerdePOS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblCountVerdePOS.Visible = False
        '
        'LblCountVermelhoTer
        '
        Me.LblCountVermelhoTer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCountVermelhoTer.Location = New System.Drawing.Point(199, 298)
        Me.LblCountVermelhoTer.Name = "LblCountVermelhoTer"
        Me.LblCountVermelhoTer.Size = New System.Drawing.Size(26, 27)
        Me.LblCountVermelhoTer.TabIndex = 182
        Me.LblCountVermelhoTer.Text = "0"
        Me.LblCountVermelhoTer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblCountVermelhoTer.Visible = False
        '
        'LblCountVerdeTer
        '
        Me.LblCountVerdeTer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCountVerdeTer.Location = New System.Drawing.Point(116, 298)
        Me.LblCountVerdeTer.Name = "LblCountVerdeTer"
        Me.LblCountVerdeTer.Size = New System.Drawing.Size(26, 27)
        Me.LblCountVerdeTer.TabIndex = 181
        Me.LblCountVerdeTer.Text = "0"
        Me.LblCountVerdeTer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblCountVerdeTer.Visible = False
        '
        'PBGreyTerminal
        '
        Me.PBGreyTerminal.BackColor = System.Drawing.Color.White
        Me.PBGreyTerminal.Image = My.Resources.Resources.balanca_pos_24x24_Grey
        Me.PBGreyTerminal.Location = New System.Drawing.Point(172, 298)
        Me.PBGreyTerminal.Name = "PBGreyTerminal"
        Me.PBGreyTerminal.Size = New System.Drawing.Size(26, 27)
        Me.PBGreyTerminal.TabIndex = 180
        Me.PBGreyTerminal.TabStop = False
        Me.PBGreyTerminal.Visible = False
        '
        'PBGreyPOS
        '
        Me.PBGreyPOS.BackColor = System.Drawing.Color.White
        Me.PBGreyPOS.Image = My.Resources.Resources.balanca_pos_24x24_Grey
        Me.PBGreyPOS.Location = New System.Drawing.Point(172, 399)
        Me.PBGreyPOS.Name = "PBGreyPOS"
        Me.PBGreyPOS.Size = New System.Drawing.Size(26, 27)
        Me.PBGreyPOS.TabIndex = 179
        Me.PBGreyPOS.TabStop = False
        Me.PBGreyPOS.Visible = False
        '
        'PBVermelhoPOS
        '
        Me.PBVermelhoPOS.BackColor = System.Drawing.Color.White
        Me.PBVermelhoPOS.Image = My.Resources.Resources.balanca_pos_24x24_Vermelho
        Me.PBVermelhoPOS.Location = New System.Drawing.Point(172, 399)
        Me.PBVermelhoPOS.Name = "PBVermelhoPOS"
        Me.PBVermelhoPOS.Size = New System.Drawing.Size(26, 27)
        Me.PBVermelhoPOS.TabIndex = 178
        Me.PBVermelhoPOS.TabStop = False
        Me.PBVermelhoPOS.Visible = False
        '
        'PBVerdePOS
        '
        Me.PBVerdePOS.BackColor = System.Drawing.Color.White
        Me.PBVerdePOS.Image = My.Resources.Resources.balanca_pos_24x24_Verde
        Me.PBVerdePOS.Location = New System.Drawing.Point(89, 399)
        Me.PBVerdePOS.Name = "PBVerdePOS"
        Me.PBVerdePOS.Size = New System.Drawing.Size(26, 27)
        Me.PBVerdePOS.TabIndex = 177
        Me.PBVerdePOS.TabStop = False
        Me.PBVerdePOS.Visible = False
        '
        'PBVermelhoTerminal
        '
        Me.PBVermelhoTerminal.BackColor = System.Drawing.Color.White
        Me.PBVermelhoTerminal.Image = My.Resources.Resources.balanca_pos_24x24_Vermelho
        Me.PBVermelhoTerminal.Location = New System.Drawing.Point(172, 298)
        Me.PBVermelhoTerminal.Name = "PBVermelhoTerminal"
        Me.PBVermelhoTerminal.Size = New System.Drawing.Size(26, 27)
        Me.PBVermelhoTerminal.TabIndex = 177
        Me.PBVermelhoTerminal.TabStop = False
        Me.PBVermelhoTerminal.Visible = False
        '
        'PBVerdeTerminal
        '
        Me.PBVerdeTerminal.BackColor = System.Drawing.Color.White
        Me.PBVerdeTerminal.Image = My.Resources.Resources.balanca_pos_24x24_Verde
        Me.PBVerdeTerminal.Location = New System.Drawing.Point(89, 298)
        Me.PBVerdeTerminal.Name = "PBVerdeTerminal"
        Me.PBVerdeTerminal.Size = New System.Drawing.Size(26, 27)
        Me.PBVerdeTerminal.TabIndex = 176
        Me.PBVerdeTerminal.TabStop = False
        Me.PBVerdeTerminal.Visible = False
        '
        'LblServer
        '
        Me.LblServer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblServer.Location = New System.Drawing.Point(86, 358)
        Me.LblServer.Name = "LblServer"
        Me.LblServer.Size = New System.Drawing.Size(177, 18)
        Me.LblServer.TabIndex = 169
        Me.LblServer.Text = "da Loja"
        Me.LblServer.Visible = False
        '
        'LblServerBal
        '
        Me.LblServerBal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblServerBal.Location = New System.Drawing.Point(86, 260)
        Me.LblServerBal.Name = "LblServerBal"
        Me.LblServerBal.Size = New System.Drawing.Size(177, 18)
        Me.LblServerBal.TabIndex = 168
        Me.LblServerBal.Text = "da Loja"
        Me.LblServerBal.Visible = False
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel11.Controls.Add(Me.LblContador)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel11.Location = New System.Drawing.Point(0, 482)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(289, 19)
        Me.Panel11.TabIndex = 162
        '
        'LblContador
        '
        Me.LblContador.AutoSize = True
        Me.LblContador.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblContador.Location = New System.Drawing.Point(3, 3)
        Me.LblContador.Name = "LblContador"
        Me.LblContador.Size = New System.Drawing.Size(0, 13)
        Me.LblContador.TabIndex = 1
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Controls.Add(Me.LblNovo)
        Me.Panel6.Controls.Add(Me.PBGravarBranco)
        Me.Panel6.Controls.Add(Me.PictureBox2)
        Me.Panel6.Controls.Add(Me.LblNDepartamento)
        Me.Panel6.Controls.Add(Me.PictureBox1)
        Me.Panel6.Controls.Add(Me.LblDepartamento)
        Me.Panel6.Controls.Add(Me.LblNLoja)
        Me.Panel6.Controls.Add(Me.PictureBox6)
        Me.Panel6.Controls.Add(Me.LblDaLoja)
        Me.Panel6.Controls.Add(Me.LblTexto)
        Me.Panel6.Controls.Add(Me.LblIndicacao)
        Me.Panel6.Controls.Add(Me.PBGravarVermelho)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(289, 215)
        Me.Panel6.TabIndex = 160
        '
        'LblNovo
        '
        Me.LblNovo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblNovo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNovo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.LblNovo.Location = New System.Drawing.Point(216, 14)
        Me.LblNovo.Name = "LblNovo"
        Me.LblNovo.Size = New System.Drawing.Size(46, 19)
        Me.LblNovo.TabIndex = 164
        Me.LblNovo.Text = "NOVO"
        Me.LblNovo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBGravarBranco
        '
        Me.PBGravarBranco.BackgroundImage = My.Resources.Resources.Novo_Registo_Branco
        Me.PBGravarBranco.Location = New System.Drawing.Point(182, 6)
        Me.PBGravarBranco.Name = "PBGravarBranco"
        Me.PBGravarBranco.Size = New System.Drawing.Size(86, 39)
        Me.PBGravarBranco.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PBGravarBranco.TabIndex = 163
        Me.PBGravarBranco.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.Novo_Registo_Vermelho
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox2.Location = New System.Drawing.Point(182, 6)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(88, 40)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 180
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'LblNDepartamento
        '
        Me.LblNDepartamento.BackColor = System.Drawing.Color.White
        Me.LblNDepartamento.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNDepartamento.Location = New System.Drawing.Point(44, 173)
        Me.LblNDepartamento.Name = "LblNDepartamento"
        Me.LblNDepartamento.Size = New System.Drawing.Size(223, 29)
        Me.LblNDepartamento.TabIndex = 179
        Me.LblNDepartamento.Text = "LOJA 01"
        Me.LblNDepartamento.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Image = My.Resources.Resources.departamento_24x24_Branco
        Me.PictureBox1.Location = New System.Drawing.Point(9, 172)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(30, 27)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 178
        Me.PictureBox1.TabStop = False
        '
        'LblDepartamento
        '
        Me.LblDepartamento.AutoSize = True
        Me.LblDepartamento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDepartamento.Location = New System.Drawing.Point(6, 149)
        Me.LblDepartamento.Name = "LblDepartamento"
        Me.LblDepartamento.Size = New System.Drawing.Size(100, 15)
        Me.LblDepartamento.TabIndex = 177
        Me.LblDepartamento.Text = "no Departamento"
        '
        'LblNLoja
        '
        Me.LblNLoja.BackColor = System.Drawing.Color.White
        Me.LblNLoja.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNLoja.Location = New System.Drawing.Point(44, 99)
        Me.LblNLoja.Name = "LblNLoja"
        Me.LblNLoja.Size = New System.Drawing.Size(223, 29)
        Me.LblNLoja.TabIndex = 176
        Me.LblNLoja.Text = "LOJA 01"
        Me.LblNLoja.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.White
        Me.PictureBox6.Image = My.Resources.Resources.loja_24x24_RED
        Me.PictureBox6.Location = New System.Drawing.Point(9, 98)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(30, 27)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox6.TabIndex = 175
        Me.PictureBox6.TabStop = False
        '
        'LblDaLoja
        '
        Me.LblDaLoja.AutoSize = True
        Me.LblDaLoja.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDaLoja.Location = New System.Drawing.Point(6, 73)
        Me.LblDaLoja.Name = "LblDaLoja"
        Me.LblDaLoja.Size = New System.Drawing.Size(45, 15)
        Me.LblDaLoja.TabIndex = 167
        Me.LblDaLoja.Text = "da Loja"
        '
        'LblTexto
        '
        Me.LblTexto.AutoSize = True
        Me.LblTexto.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTexto.Location = New System.Drawing.Point(6, 8)
        Me.LblTexto.Name = "LblTexto"
        Me.LblTexto.Size = New System.Drawing.Size(125, 17)
        Me.LblTexto.TabIndex = 0
        Me.LblTexto.Text = "Lista de Servidores"
        '
        'LblIndicacao
        '
        Me.LblIndicacao.AutoSize = True
        Me.LblIndicacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIndicacao.Location = New System.Drawing.Point(6, 24)
        Me.LblIndicacao.Name = "LblIndicacao"
        Me.LblIndicacao.Size = New System.Drawing.Size(154, 15)
        Me.LblIndicacao.TabIndex = 2
        Me.LblIndicacao.Text = "Selecione o servidor a editar"
        Me.LblIndicacao.Visible = False
        '
        'PBGravarVermelho
        '
        Me.PBGravarVermelho.BackgroundImage = My.Resources.Resources.Novo_Registo_Vermelho
        Me.PBGravarVermelho.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBGravarVermelho.Location = New System.Drawing.Point(182, 6)
        Me.PBGravarVermelho.Name = "PBGravarVermelho"
        Me.PBGravarVermelho.Size = New System.Drawing.Size(85, 38)
        Me.PBGravarVermelho.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PBGravarVermelho.TabIndex = 166
        Me.PBGravarVermelho.TabStop = False
        Me.PBGravarVermelho.Visible = False
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSServidoresAmar, Me.RSServidoresVer, Me.RSPnl2, Me.RSPnl1})
        Me.ShapeContainer3.Size = New System.Drawing.Size(289, 501)
        Me.ShapeContainer3.TabIndex = 164
        Me.ShapeContainer3.TabStop = False
        '
        'RSServidoresAmar
        '
        Me.RSServidoresAmar.BackColor = System.Drawing.Color.White
        Me.RSServidoresAmar.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSServidoresAmar.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSServidoresAmar.CornerRadius = 1
        Me.RSServidoresAmar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RSServidoresAmar.Location = New System.Drawing.Point(77, 354)
        Me.RSServidoresAmar.Name = "RSServidoresAmar"
        Me.RSServidoresAmar.Size = New System.Drawing.Size(191, 80)
        Me.RSServidoresAmar.Visible = False
        '
        'RSServidoresVer
        '
        Me.RSServidoresVer.BackColor = System.Drawing.Color.White
        Me.RSServidoresVer.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSServidoresVer.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSServidoresVer.CornerRadius = 1
        Me.RSServidoresVer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RSServidoresVer.Location = New System.Drawing.Point(77, 253)
        Me.RSServidoresVer.Name = "RSServidoresVer"
        Me.RSServidoresVer.Size = New System.Drawing.Size(192, 80)
        Me.RSServidoresVer.Visible = False
        '
        'RSPnl2
        '
        Me.RSPnl2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.RSPnl2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSPnl2.BorderColor = System.Drawing.Color.Transparent
        Me.RSPnl2.CornerRadius = 1
        Me.RSPnl2.Location = New System.Drawing.Point(20, 354)
        Me.RSPnl2.Name = "RSPnl2"
        Me.RSPnl2.Size = New System.Drawing.Size(61, 81)
        Me.RSPnl2.Visible = False
        '
        'RSPnl1
        '
        Me.RSPnl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.RSPnl1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSPnl1.BorderColor = System.Drawing.Color.Transparent
        Me.RSPnl1.CornerRadius = 1
        Me.RSPnl1.Location = New System.Drawing.Point(21, 253)
        Me.RSPnl1.Name = "RSPnl1"
        Me.RSPnl1.Size = New System.Drawing.Size(58, 81)
        Me.RSPnl1.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel4.Location = New System.Drawing.Point(311, 41)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(27, 501)
        Me.Panel4.TabIndex = 106
        '
        'PnlDireito
        '
        Me.PnlDireito.Controls.Add(Me.Panel1)
        Me.PnlDireito.Controls.Add(Me.PnlSuperiorFamilia)
        Me.PnlDireito.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlDireito.Location = New System.Drawing.Point(338, 41)
        Me.PnlDireito.Name = "PnlDireito"
        Me.PnlDireito.Size = New System.Drawing.Size(840, 501)
        Me.PnlDireito.TabIndex = 161
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LblSemTerminais)
        Me.Panel1.Controls.Add(Me.DGVTerminais)
        Me.Panel1.Controls.Add(Me.Panel8)
        Me.Panel1.Controls.Add(Me.Panel9)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 59)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(840, 442)
        Me.Panel1.TabIndex = 163
        '
        'DGVTerminais
        '
        Me.DGVTerminais.AllowUserToAddRows = False
        Me.DGVTerminais.AllowUserToResizeColumns = False
        Me.DGVTerminais.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.DGVTerminais.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGVTerminais.BackgroundColor = System.Drawing.Color.White
        Me.DGVTerminais.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVTerminais.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVTerminais.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGVTerminais.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVTerminais.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TipoServidor, Me.TipoServidor2, Me.Column1, Me.Cash_Desc, Me.Cash_ID, Me.Estado, Me.Column2, Me.Server})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVTerminais.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGVTerminais.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVTerminais.GridColor = System.Drawing.Color.White
        Me.DGVTerminais.Location = New System.Drawing.Point(0, 180)
        Me.DGVTerminais.Name = "DGVTerminais"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVTerminais.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DGVTerminais.RowHeadersVisible = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.DGVTerminais.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DGVTerminais.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVTerminais.Size = New System.Drawing.Size(840, 243)
        Me.DGVTerminais.TabIndex = 167
        '
        'TipoServidor
        '
        Me.TipoServidor.DataPropertyName = "TipoServidor"
        Me.TipoServidor.HeaderText = "TipoServidor"
        Me.TipoServidor.Image = My.Resources.Resources.Balanca_Servidor_16x16_Preto
        Me.TipoServidor.Name = "TipoServidor"
        Me.TipoServidor.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TipoServidor.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.TipoServidor.Width = 30
        '
        'TipoServidor2
        '
        Me.TipoServidor2.HeaderText = "TipoServidor2"
        Me.TipoServidor2.Name = "TipoServidor2"
        Me.TipoServidor2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TipoServidor2.Width = 70
        '
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 40
        '
        'Cash_Desc
        '
        Me.Cash_Desc.DataPropertyName = "Cash_Desc"
        Me.Cash_Desc.HeaderText = "Cash_Desc"
        Me.Cash_Desc.Name = "Cash_Desc"
        '
        'Cash_ID
        '
        Me.Cash_ID.DataPropertyName = "Cash_ID"
        Me.Cash_ID.HeaderText = "Cash_ID"
        Me.Cash_ID.Name = "Cash_ID"
        '
        'Estado
        '
        Me.Estado.DataPropertyName = "OnOff"
        Me.Estado.HeaderText = "Estado"
        Me.Estado.Image = My.Resources.Resources.ativo_on_12x12
        Me.Estado.Name = "Estado"
        Me.Estado.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Estado.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Estado.Visible = False
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        '
        'Server
        '
        Me.Server.DataPropertyName = "Servidor"
        Me.Server.HeaderText = "Servidor"
        Me.Server.Name = "Server"
        Me.Server.Visible = False
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel8.Location = New System.Drawing.Point(0, 423)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(840, 19)
        Me.Panel8.TabIndex = 162
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.White
        Me.Panel9.Controls.Add(Me.PBDeleteServidor)
        Me.Panel9.Controls.Add(Me.LblOnOff)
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
        Me.Panel9.Controls.Add(Me.LblIndic)
        Me.Panel9.Controls.Add(Me.ShapeContainer2)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(840, 180)
        Me.Panel9.TabIndex = 160
        '
        'PBDeleteServidor
        '
        Me.PBDeleteServidor.BackColor = System.Drawing.Color.White
        Me.PBDeleteServidor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDeleteServidor.ErrorImage = Nothing
        Me.PBDeleteServidor.Image = My.Resources.Resources.eliminar_16x16_Dark
        Me.PBDeleteServidor.Location = New System.Drawing.Point(702, 61)
        Me.PBDeleteServidor.Name = "PBDeleteServidor"
        Me.PBDeleteServidor.Size = New System.Drawing.Size(24, 24)
        Me.PBDeleteServidor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDeleteServidor.TabIndex = 183
        Me.PBDeleteServidor.TabStop = False
        Me.PBDeleteServidor.Visible = False
        '
        'LblOnOff
        '
        Me.LblOnOff.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblOnOff.Location = New System.Drawing.Point(331, 154)
        Me.LblOnOff.Name = "LblOnOff"
        Me.LblOnOff.Size = New System.Drawing.Size(46, 15)
        Me.LblOnOff.TabIndex = 182
        Me.LblOnOff.Text = "On/Off"
        Me.LblOnOff.Visible = False
        '
        'TxtPorta
        '
        Me.TxtPorta.BackColor = System.Drawing.Color.White
        Me.TxtPorta.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtPorta.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPorta.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtPorta.Location = New System.Drawing.Point(561, 65)
        Me.TxtPorta.MaxLength = 10
        Me.TxtPorta.Name = "TxtPorta"
        Me.TxtPorta.Size = New System.Drawing.Size(127, 18)
        Me.TxtPorta.TabIndex = 181
        '
        'TxtIp
        '
        Me.TxtIp.BackColor = System.Drawing.Color.White
        Me.TxtIp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtIp.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtIp.Location = New System.Drawing.Point(355, 65)
        Me.TxtIp.MaxLength = 20
        Me.TxtIp.Name = "TxtIp"
        Me.TxtIp.Size = New System.Drawing.Size(166, 18)
        Me.TxtIp.TabIndex = 180
        '
        'TxtNome
        '
        Me.TxtNome.BackColor = System.Drawing.Color.White
        Me.TxtNome.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtNome.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNome.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtNome.Location = New System.Drawing.Point(187, 63)
        Me.TxtNome.MaxLength = 20
        Me.TxtNome.Name = "TxtNome"
        Me.TxtNome.Size = New System.Drawing.Size(124, 18)
        Me.TxtNome.TabIndex = 179
        '
        'PBMostrarTipos
        '
        Me.PBMostrarTipos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMostrarTipos.Image = My.Resources.Resources.baixo_10x10
        Me.PBMostrarTipos.Location = New System.Drawing.Point(124, 57)
        Me.PBMostrarTipos.Name = "PBMostrarTipos"
        Me.PBMostrarTipos.Size = New System.Drawing.Size(26, 28)
        Me.PBMostrarTipos.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMostrarTipos.TabIndex = 177
        Me.PBMostrarTipos.TabStop = False
        '
        'CmbTipos
        '
        Me.CmbTipos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbTipos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbTipos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbTipos.Location = New System.Drawing.Point(18, 60)
        Me.CmbTipos.Name = "CmbTipos"
        Me.CmbTipos.Size = New System.Drawing.Size(130, 23)
        Me.CmbTipos.TabIndex = 178
        Me.CmbTipos.Tag = ""
        '
        'LblPorta
        '
        Me.LblPorta.AutoSize = True
        Me.LblPorta.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPorta.Location = New System.Drawing.Point(555, 38)
        Me.LblPorta.Name = "LblPorta"
        Me.LblPorta.Size = New System.Drawing.Size(120, 15)
        Me.LblPorta.TabIndex = 176
        Me.LblPorta.Text = "Porta Ligação Externa"
        '
        'LblIP
        '
        Me.LblIP.AutoSize = True
        Me.LblIP.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIP.Location = New System.Drawing.Point(348, 40)
        Me.LblIP.Name = "LblIP"
        Me.LblIP.Size = New System.Drawing.Size(58, 15)
        Me.LblIP.TabIndex = 175
        Me.LblIP.Text = "IP Interno"
        '
        'LblNomeServer
        '
        Me.LblNomeServer.AutoSize = True
        Me.LblNomeServer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomeServer.Location = New System.Drawing.Point(181, 38)
        Me.LblNomeServer.Name = "LblNomeServer"
        Me.LblNomeServer.Size = New System.Drawing.Size(40, 15)
        Me.LblNomeServer.TabIndex = 174
        Me.LblNomeServer.Text = "Nome"
        '
        'LblTipoServidor
        '
        Me.LblTipoServidor.AutoSize = True
        Me.LblTipoServidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTipoServidor.Location = New System.Drawing.Point(13, 38)
        Me.LblTipoServidor.Name = "LblTipoServidor"
        Me.LblTipoServidor.Size = New System.Drawing.Size(77, 15)
        Me.LblTipoServidor.TabIndex = 173
        Me.LblTipoServidor.Text = "Tipo Servidor"
        '
        'LblCodigo
        '
        Me.LblCodigo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(221, 151)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 171
        Me.LblCodigo.Text = "Código"
        '
        'LblNomeT
        '
        Me.LblNomeT.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomeT.Location = New System.Drawing.Point(131, 151)
        Me.LblNomeT.Name = "LblNomeT"
        Me.LblNomeT.Size = New System.Drawing.Size(40, 15)
        Me.LblNomeT.TabIndex = 170
        Me.LblNomeT.Text = "Nome"
        '
        'LblTipo
        '
        Me.LblTipo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTipo.Location = New System.Drawing.Point(8, 151)
        Me.LblTipo.Name = "LblTipo"
        Me.LblTipo.Size = New System.Drawing.Size(96, 15)
        Me.LblTipo.TabIndex = 169
        Me.LblTipo.Text = "Tipo de Terminal"
        '
        'LblTerminais
        '
        Me.LblTerminais.AutoSize = True
        Me.LblTerminais.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTerminais.Location = New System.Drawing.Point(8, 113)
        Me.LblTerminais.Name = "LblTerminais"
        Me.LblTerminais.Size = New System.Drawing.Size(68, 17)
        Me.LblTerminais.TabIndex = 168
        Me.LblTerminais.Text = "Terminais"
        '
        'LblIndic
        '
        Me.LblIndic.AutoSize = True
        Me.LblIndic.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIndic.Location = New System.Drawing.Point(6, 8)
        Me.LblIndic.Name = "LblIndic"
        Me.LblIndic.Size = New System.Drawing.Size(359, 17)
        Me.LblIndic.TabIndex = 0
        Me.LblIndic.Text = "Preencha os campos que se seguem para criar o Servidor"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape3, Me.RectangleShape2, Me.RectangleShape1, Me.RSTipoServidor})
        Me.ShapeContainer2.Size = New System.Drawing.Size(840, 180)
        Me.ShapeContainer2.TabIndex = 172
        Me.ShapeContainer2.TabStop = False
        '
        'RectangleShape3
        '
        Me.RectangleShape3.BackColor = System.Drawing.Color.White
        Me.RectangleShape3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape3.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape3.CornerRadius = 2
        Me.RectangleShape3.Location = New System.Drawing.Point(555, 57)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(137, 32)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.White
        Me.RectangleShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape2.CornerRadius = 2
        Me.RectangleShape2.Location = New System.Drawing.Point(349, 57)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(177, 32)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.Color.White
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape1.CornerRadius = 2
        Me.RectangleShape1.Location = New System.Drawing.Point(181, 56)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(137, 32)
        '
        'RSTipoServidor
        '
        Me.RSTipoServidor.BackColor = System.Drawing.Color.White
        Me.RSTipoServidor.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSTipoServidor.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSTipoServidor.CornerRadius = 2
        Me.RSTipoServidor.Location = New System.Drawing.Point(14, 55)
        Me.RSTipoServidor.Name = "RSTipoServidor"
        Me.RSTipoServidor.Size = New System.Drawing.Size(137, 32)
        '
        'PnlSuperiorFamilia
        '
        Me.PnlSuperiorFamilia.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.PnlSuperiorFamilia.Controls.Add(Me.LblGravar)
        Me.PnlSuperiorFamilia.Controls.Add(Me.PBGrava)
        Me.PnlSuperiorFamilia.Controls.Add(Me.LblServidoresEsq)
        Me.PnlSuperiorFamilia.Controls.Add(Me.ShapeContainer1)
        Me.PnlSuperiorFamilia.Controls.Add(Me.PBAllEmpresas)
        Me.PnlSuperiorFamilia.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperiorFamilia.Location = New System.Drawing.Point(0, 0)
        Me.PnlSuperiorFamilia.Name = "PnlSuperiorFamilia"
        Me.PnlSuperiorFamilia.Size = New System.Drawing.Size(840, 59)
        Me.PnlSuperiorFamilia.TabIndex = 162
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
        Me.LblGravar.TabIndex = 165
        Me.LblGravar.Text = "GRAVAR"
        Me.LblGravar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBGrava
        '
        Me.PBGrava.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBGrava.BackColor = System.Drawing.Color.White
        Me.PBGrava.ErrorImage = Nothing
        Me.PBGrava.Image = My.Resources.Resources.gravar_16x16
        Me.PBGrava.Location = New System.Drawing.Point(735, 18)
        Me.PBGrava.Name = "PBGrava"
        Me.PBGrava.Size = New System.Drawing.Size(20, 20)
        Me.PBGrava.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBGrava.TabIndex = 171
        Me.PBGrava.TabStop = False
        Me.PBGrava.Visible = False
        '
        'LblServidoresEsq
        '
        Me.LblServidoresEsq.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.LblServidoresEsq.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblServidoresEsq.ForeColor = System.Drawing.Color.White
        Me.LblServidoresEsq.Location = New System.Drawing.Point(6, 15)
        Me.LblServidoresEsq.Name = "LblServidoresEsq"
        Me.LblServidoresEsq.Size = New System.Drawing.Size(218, 22)
        Me.LblServidoresEsq.TabIndex = 100
        Me.LblServidoresEsq.Text = "Texto"
        Me.LblServidoresEsq.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSGravar})
        Me.ShapeContainer1.Size = New System.Drawing.Size(840, 59)
        Me.ShapeContainer1.TabIndex = 101
        Me.ShapeContainer1.TabStop = False
        '
        'RSGravar
        '
        Me.RSGravar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSGravar.BackColor = System.Drawing.Color.White
        Me.RSGravar.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSGravar.BorderColor = System.Drawing.Color.White
        Me.RSGravar.CornerRadius = 4
        Me.RSGravar.Location = New System.Drawing.Point(729, 9)
        Me.RSGravar.Name = "RSGravar"
        Me.RSGravar.Size = New System.Drawing.Size(86, 35)
        Me.RSGravar.Visible = False
        '
        'PBAllEmpresas
        '
        Me.PBAllEmpresas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBAllEmpresas.BackColor = System.Drawing.Color.White
        Me.PBAllEmpresas.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBAllEmpresas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBAllEmpresas.Location = New System.Drawing.Point(729, 9)
        Me.PBAllEmpresas.Name = "PBAllEmpresas"
        Me.PBAllEmpresas.Size = New System.Drawing.Size(86, 35)
        Me.PBAllEmpresas.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBAllEmpresas.TabIndex = 208
        Me.PBAllEmpresas.TabStop = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Balanca_Servidor_24x24.png")
        Me.ImageList1.Images.SetKeyName(1, "POS_servidor_24x24.png")
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMBalanca, Me.TSMPOS})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(116, 48)
        '
        'TSMBalanca
        '
        Me.TSMBalanca.Image = My.Resources.Resources.Balanca_Servidor_16x16_Preto
        Me.TSMBalanca.Name = "TSMBalanca"
        Me.TSMBalanca.Size = New System.Drawing.Size(115, 22)
        Me.TSMBalanca.Text = "Balança"
        '
        'TSMPOS
        '
        Me.TSMPOS.Image = My.Resources.Resources.POS_servidor_16x16_Preto
        Me.TSMPOS.Name = "TSMPOS"
        Me.TSMPOS.Size = New System.Drawing.Size(115, 22)
        Me.TSMPOS.Text = "POS"
        '
        'TimerDelServer
        '
        Me.TimerDelServer.Enabled = True
        '
        'LblSemTerminais
        '
        Me.LblSemTerminais.BackColor = System.Drawing.Color.White
        Me.LblSemTerminais.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblSemTerminais.Font = New System.Drawing.Font("Segoe UI Black", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSemTerminais.Location = New System.Drawing.Point(0, 180)
        Me.LblSemTerminais.Name = "LblSemTerminais"
        Me.LblSemTerminais.Size = New System.Drawing.Size(840, 243)
        Me.LblSemTerminais.TabIndex = 168
        Me.LblSemTerminais.Text = "Não foram encontrados terminais. Deverá adicionar um Servidor."
        Me.LblSemTerminais.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FrmServidores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1200, 600)
        Me.Controls.Add(Me.PnlDireito)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.PnlEsqPrincipal)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.PnlSuperior)
        Me.Controls.Add(Me.PnlSuperiorBlack)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmServidores"
        Me.Text = "FrmServidores"
        Me.PnlSuperior.ResumeLayout(False)
        Me.PnlSuperiorBlack.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEsqPrincipal.ResumeLayout(False)
        Me.PnlEsquerdo.ResumeLayout(False)
        CType(Me.PBFundoAmarelo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBFundoVermelho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGreyTerminal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGreyPOS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBVermelhoPOS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBVerdePOS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBVermelhoTerminal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBVerdeTerminal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.PBGravarBranco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGravarVermelho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlDireito.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.DGVTerminais, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.PBDeleteServidor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMostrarTipos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlSuperiorFamilia.ResumeLayout(False)
        CType(Me.PBGrava, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBAllEmpresas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
