Partial Class FrmLojasV2
    Inherits System.Windows.Forms.Form

    'NOTA: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(FrmLojasV2))
        PnlSuperior = New Panel()
        LblNome = New Label()
        PnlSuperiorBlack = New Panel()
        PictureBox4 = New PictureBox()
        LblCancelar = New Label()
        PBCancelar = New PictureBox()
        ShapeContainer23 = New PowerPacks.ShapeContainer()
        RSCancelarVer = New PowerPacks.RectangleShape()
        Panel3 = New Panel()
        PnlEsqPrincipal = New Panel()
        PnlEsquerdo = New Panel()
        PnlEsqDir2 = New Panel()
        PnlEsqDir = New Panel()
        PictureBoxDireita = New PictureBox()
        PictureBoxEsquerda = New PictureBox()
        PnlEmpresas = New Panel()
        pnlPrincipal = New Panel()
        PnlEmp18 = New Panel()
        LblLocEmpresa18 = New Label()
        LblLocEmp18 = New Label()
        LblCodEmp18 = New Label()
        LblCodEmpresa18 = New Label()
        LblNomeEmpresa18 = New Label()
        PBDelEmp18 = New PictureBox()
        ShapeContainer16 = New PowerPacks.ShapeContainer()
        RSPnl18 = New PowerPacks.RectangleShape()
        PnlEmp16 = New Panel()
        LblLocEmpresa16 = New Label()
        LblLocEmp16 = New Label()
        LblCodEmpresa16 = New Label()
        LblCodEmp16 = New Label()
        LblNomeEmpresa16 = New Label()
        PBDelEmp16 = New PictureBox()
        ShapeContainer17 = New PowerPacks.ShapeContainer()
        RSPnl16 = New PowerPacks.RectangleShape()
        PnlEmp17 = New Panel()
        LblLocEmpresa17 = New Label()
        LblLocEmp17 = New Label()
        LblCodEmpresa17 = New Label()
        LblCodEmp17 = New Label()
        LblNomeEmpresa17 = New Label()
        PBDelEmp17 = New PictureBox()
        ShapeContainer18 = New PowerPacks.ShapeContainer()
        RSPnl17 = New PowerPacks.RectangleShape()
        PnlEmp15 = New Panel()
        LblLocEmpresa15 = New Label()
        LblLocEmp15 = New Label()
        LblCodEmpresa15 = New Label()
        LblCodEmp15 = New Label()
        LblNomeEmpresa15 = New Label()
        PBDelEmp15 = New PictureBox()
        ShapeContainer19 = New PowerPacks.ShapeContainer()
        RSPnl15 = New PowerPacks.RectangleShape()
        PnlEmp14 = New Panel()
        LblLocEmpresa14 = New Label()
        LblLocEmp14 = New Label()
        LblCodEmpresa14 = New Label()
        LblCodEmp14 = New Label()
        LblNomeEmpresa14 = New Label()
        PBDelEmp14 = New PictureBox()
        ShapeContainer20 = New PowerPacks.ShapeContainer()
        RSPnl14 = New PowerPacks.RectangleShape()
        PnlEmp13 = New Panel()
        LblLocEmpresa13 = New Label()
        LblLocEmp13 = New Label()
        LblCodEmpresa13 = New Label()
        LblCodEmp13 = New Label()
        LblNomeEmpresa13 = New Label()
        PBDelEmp13 = New PictureBox()
        ShapeContainer21 = New PowerPacks.ShapeContainer()
        RSPnl13 = New PowerPacks.RectangleShape()
        PnlEmp12 = New Panel()
        LblLocEmpresa12 = New Label()
        LblLocEmp12 = New Label()
        LblCodEmp12 = New Label()
        LblCodEmpresa12 = New Label()
        LblNomeEmpresa12 = New Label()
        PBDelEmp12 = New PictureBox()
        ShapeContainer15 = New PowerPacks.ShapeContainer()
        RSPnl12 = New PowerPacks.RectangleShape()
        PnlEmp10 = New Panel()
        LblLocEmpresa10 = New Label()
        LblLocEmp10 = New Label()
        LblCodEmpresa10 = New Label()
        LblCodEmp10 = New Label()
        LblNomeEmpresa10 = New Label()
        PBDelEmp10 = New PictureBox()
        ShapeContainer13 = New PowerPacks.ShapeContainer()
        RSPnl10 = New PowerPacks.RectangleShape()
        PnlEmp11 = New Panel()
        LblLocEmpresa11 = New Label()
        LblLocEmp11 = New Label()
        LblCodEmpresa11 = New Label()
        LblCodEmp11 = New Label()
        LblNomeEmpresa11 = New Label()
        PBDelEmp11 = New PictureBox()
        ShapeContainer14 = New PowerPacks.ShapeContainer()
        RSPnl11 = New PowerPacks.RectangleShape()
        PnlEmp9 = New Panel()
        LblLocEmpresa9 = New Label()
        LblLocEmp9 = New Label()
        LblCodEmpresa9 = New Label()
        LblCodEmp9 = New Label()
        LblNomeEmpresa9 = New Label()
        PBDelEmp9 = New PictureBox()
        ShapeContainer12 = New PowerPacks.ShapeContainer()
        RSPnl9 = New PowerPacks.RectangleShape()
        PnlEmp8 = New Panel()
        LblLocEmpresa8 = New Label()
        LblLocEmp8 = New Label()
        LblCodEmpresa8 = New Label()
        LblCodEmp8 = New Label()
        LblNomeEmpresa8 = New Label()
        PBDelEmp8 = New PictureBox()
        ShapeContainer11 = New PowerPacks.ShapeContainer()
        RSPnl8 = New PowerPacks.RectangleShape()
        PnlEmp7 = New Panel()
        LblLocEmpresa7 = New Label()
        LblLocEmp7 = New Label()
        LblCodEmpresa7 = New Label()
        LblCodEmp7 = New Label()
        LblNomeEmpresa7 = New Label()
        PBDelEmp7 = New PictureBox()
        ShapeContainer10 = New PowerPacks.ShapeContainer()
        RSPnl7 = New PowerPacks.RectangleShape()
        PnlEmp6 = New Panel()
        LblLocEmpresa6 = New Label()
        LblLocEmp6 = New Label()
        LblCodEmpresa6 = New Label()
        LblCodEmp6 = New Label()
        LblNomeEmpresa6 = New Label()
        PBDelEmp6 = New PictureBox()
        ShapeContainer9 = New PowerPacks.ShapeContainer()
        RSPnl6 = New PowerPacks.RectangleShape()
        PnlEmp4 = New Panel()
        LblLocEmpresa4 = New Label()
        LblLocEmp4 = New Label()
        LblCodEmpresa4 = New Label()
        LblCodEmp4 = New Label()
        LblNomeEmpresa4 = New Label()
        PBDelEmp4 = New PictureBox()
        ShapeContainer7 = New PowerPacks.ShapeContainer()
        RSPnl4 = New PowerPacks.RectangleShape()
        PnlEmp5 = New Panel()
        LblLocEmpresa5 = New Label()
        LblLocEmp5 = New Label()
        LblCodEmpresa5 = New Label()
        LblCodEmp5 = New Label()
        LblNomeEmpresa5 = New Label()
        PBDelEmp5 = New PictureBox()
        ShapeContainer8 = New PowerPacks.ShapeContainer()
        RSPnl5 = New PowerPacks.RectangleShape()
        PnlEmp3 = New Panel()
        LblLocEmpresa3 = New Label()
        LblLocEmp3 = New Label()
        LblCodEmpresa3 = New Label()
        LblCodEmp3 = New Label()
        LblNomeEmpresa3 = New Label()
        PBDelEmp3 = New PictureBox()
        ShapeContainer6 = New PowerPacks.ShapeContainer()
        RSPnl3 = New PowerPacks.RectangleShape()
        PnlEmp2 = New Panel()
        LblLocEmpresa2 = New Label()
        LblLocEmp2 = New Label()
        LblCodEmpresa2 = New Label()
        LblCodEmp2 = New Label()
        LblNomeEmpresa2 = New Label()
        PBDelEmp2 = New PictureBox()
        ShapeContainer5 = New PowerPacks.ShapeContainer()
        RSPnl2 = New PowerPacks.RectangleShape()
        PnlEmp1 = New Panel()
        LblLocEmpresa1 = New Label()
        LblLocEmp1 = New Label()
        LblCodEmpresa1 = New Label()
        LblCodEmp1 = New Label()
        LblNomeEmpresa = New Label()
        PBDelEmp1 = New PictureBox()
        ShapeContainer4 = New PowerPacks.ShapeContainer()
        RSPnl1 = New PowerPacks.RectangleShape()
        DGVLojas = New DataGridView()
        Posto = New DataGridViewTextBoxColumn()
        NomePosto = New DataGridViewTextBoxColumn()
        Localizacao = New DataGridViewTextBoxColumn()
        Column1 = New DataGridViewImageColumn()
        CodEmpresa = New DataGridViewTextBoxColumn()
        IP = New DataGridViewTextBoxColumn()
        Panel11 = New Panel()
        LblContador = New Label()
        Panel6 = New Panel()
        LblTexto = New Label()
        LblNovo = New Label()
        PBGravarBranco = New PictureBox()
        Panel1 = New Panel()
        LblCLocalizacao = New Label()
        PBGrelhaRed = New PictureBox()
        PBListaRed = New PictureBox()
        PBDelete = New PictureBox()
        PBLista = New PictureBox()
        PBGrelha = New PictureBox()
        LBLCDescricao = New Label()
        LblCCodigo = New Label()
        PBBarra = New PictureBox()
        PBApagarPesquisa = New PictureBox()
        PictureBox2 = New PictureBox()
        TxtProcurar = New TextBox()
        LblIndicacao = New Label()
        ShapeContainer2 = New PowerPacks.ShapeContainer()
        RectangleShape7 = New PowerPacks.RectangleShape()
        PBGravarVermelho = New PictureBox()
        Panel4 = New Panel()
        VScrollBarL = New VScrollBar()
        PnlDireito = New Panel()
        Panel8 = New Panel()
        LblSeparador = New Label()
        BtnInfo = New Button()
        TxtIp = New CaixaTexto()
        LblIP = New Label()
        Panel5 = New Panel()
        TxtEmail = New CaixaTexto()
        LblEmail = New Label()
        TxtTelefone = New TextBox()
        LblTelefone = New Label()
        TxtResponsavel = New CaixaTexto()
        LblResponsavel = New Label()
        TxtArmazem = New CaixaTexto()
        TxtLocalizacao = New CaixaTexto()
        LblArmazem = New Label()
        LblLocalizacao = New Label()
        Panel2 = New Panel()
        Label2 = New Label()
        TxtAno = New TextBox()
        TxtNomeLoja = New CaixaTexto()
        TxtCodigo = New TextBox()
        LbbAno = New Label()
        LblNomeLoja = New Label()
        LblCodigo = New Label()
        LblIndicaCampos = New Label()
        ShapeContainer3 = New PowerPacks.ShapeContainer()
        RSIP1 = New PowerPacks.RectangleShape()
        RSIP2 = New PowerPacks.RectangleShape()
        RSEmail1 = New PowerPacks.RectangleShape()
        RSEmail2 = New PowerPacks.RectangleShape()
        RSTelefone1 = New PowerPacks.RectangleShape()
        RSTelefone2 = New PowerPacks.RectangleShape()
        RSResponsavel1 = New PowerPacks.RectangleShape()
        RSResponsavel2 = New PowerPacks.RectangleShape()
        RSArmazem1 = New PowerPacks.RectangleShape()
        RSArmazem2 = New PowerPacks.RectangleShape()
        RSLocalizacao1 = New PowerPacks.RectangleShape()
        RSLocalizacao2 = New PowerPacks.RectangleShape()
        RSAno1 = New PowerPacks.RectangleShape()
        RSNomeLoja1 = New PowerPacks.RectangleShape()
        RSCodigo1 = New PowerPacks.RectangleShape()
        RSAno2 = New PowerPacks.RectangleShape()
        RSNomeLoja2 = New PowerPacks.RectangleShape()
        RSCodigo2 = New PowerPacks.RectangleShape()
        PnlSuperiorFamilia = New Panel()
        PBCancela = New PictureBox()
        LblCancela = New Label()
        Panel7 = New Panel()
        LblGravar = New Label()
        PBGrava = New PictureBox()
        LblLojasEsq = New Label()
        ShapeContainer1 = New PowerPacks.ShapeContainer()
        RSCancelar = New PowerPacks.RectangleShape()
        RSGravar = New PowerPacks.RectangleShape()
        PictureBox3 = New PictureBox()
        PictureBox1 = New PictureBox()
        TimerEsquerda = New Timer(components)
        TimerDireita = New Timer(components)
        TTInfo = New ToolTip(components)
        PnlMsg = New Panel()
        lblMsg = New Label()
        lblSuperior = New Label()
        PBClose = New PictureBox()
        BtnSim = New Button()
        BtnCancelar = New Button()
        PBNao = New PictureBox()
        PBEliminar = New PictureBox()
        ShapeContainer22 = New PowerPacks.ShapeContainer()
        RectangleShape3 = New PowerPacks.RectangleShape()
        RSBorderForm = New PowerPacks.RectangleShape()
        RectangleShape2 = New PowerPacks.RectangleShape()
        Timer1 = New Timer(components)
        PnlSuperior.SuspendLayout()
        PnlSuperiorBlack.SuspendLayout()
        CType(PictureBox4, ComponentModel.ISupportInitialize).BeginInit()
        CType(PBCancelar, ComponentModel.ISupportInitialize).BeginInit()
        PnlEsqPrincipal.SuspendLayout()
        PnlEsquerdo.SuspendLayout()
        PnlEsqDir2.SuspendLayout()
        PnlEsqDir.SuspendLayout()
        CType(PictureBoxDireita, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBoxEsquerda, ComponentModel.ISupportInitialize).BeginInit()
        PnlEmpresas.SuspendLayout()
        pnlPrincipal.SuspendLayout()
        PnlEmp18.SuspendLayout()
        CType(PBDelEmp18, ComponentModel.ISupportInitialize).BeginInit()
        PnlEmp16.SuspendLayout()
        CType(PBDelEmp16, ComponentModel.ISupportInitialize).BeginInit()
        PnlEmp17.SuspendLayout()
        CType(PBDelEmp17, ComponentModel.ISupportInitialize).BeginInit()
        PnlEmp15.SuspendLayout()
        CType(PBDelEmp15, ComponentModel.ISupportInitialize).BeginInit()
        PnlEmp14.SuspendLayout()
        CType(PBDelEmp14, ComponentModel.ISupportInitialize).BeginInit()
        PnlEmp13.SuspendLayout()
        CType(PBDelEmp13, ComponentModel.ISupportInitialize).BeginInit()
        PnlEmp12.SuspendLayout()
        CType(PBDelEmp12, ComponentModel.ISupportInitialize).BeginInit()
        PnlEmp10.SuspendLayout()
        CType(PBDelEmp10, ComponentModel.ISupportInitialize).BeginInit()
        PnlEmp11.SuspendLayout()
        CType(PBDelEmp11, ComponentModel.ISupportInitialize).BeginInit()
        PnlEmp9.SuspendLayout()
        CType(PBDelEmp9, ComponentModel.ISupportInitialize).BeginInit()
        PnlEmp8.SuspendLayout()
        CType(PBDelEmp8, ComponentModel.ISupportInitialize).BeginInit()
        PnlEmp7.SuspendLayout()
        CType(PBDelEmp7, ComponentModel.ISupportInitialize).BeginInit()
        PnlEmp6.SuspendLayout()
        CType(PBDelEmp6, ComponentModel.ISupportInitialize).BeginInit()
        PnlEmp4.SuspendLayout()
        CType(PBDelEmp4, ComponentModel.ISupportInitialize).BeginInit()
        PnlEmp5.SuspendLayout()
        CType(PBDelEmp5, ComponentModel.ISupportInitialize).BeginInit()
        PnlEmp3.SuspendLayout()
        CType(PBDelEmp3, ComponentModel.ISupportInitialize).BeginInit()
        PnlEmp2.SuspendLayout()
        CType(PBDelEmp2, ComponentModel.ISupportInitialize).BeginInit()
        PnlEmp1.SuspendLayout()
        CType(PBDelEmp1, ComponentModel.ISupportInitialize).BeginInit()
        CType(DGVLojas, ComponentModel.ISupportInitialize).BeginInit()
        Panel11.SuspendLayout()
        Panel6.SuspendLayout()
        CType(PBGravarBranco, ComponentModel.ISupportInitialize).BeginInit()
        Panel1.SuspendLayout()
        CType(PBGrelhaRed, ComponentModel.ISupportInitialize).BeginInit()
        CType(PBListaRed, ComponentModel.ISupportInitialize).BeginInit()
        CType(PBDelete, ComponentModel.ISupportInitialize).BeginInit()
        CType(PBLista, ComponentModel.ISupportInitialize).BeginInit()
        CType(PBGrelha, ComponentModel.ISupportInitialize).BeginInit()
        CType(PBBarra, ComponentModel.ISupportInitialize).BeginInit()
        CType(PBApagarPesquisa, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox2, ComponentModel.ISupportInitialize).BeginInit()
        CType(PBGravarVermelho, ComponentModel.ISupportInitialize).BeginInit()
        Panel4.SuspendLayout()
        PnlDireito.SuspendLayout()
        Panel8.SuspendLayout()
        Panel2.SuspendLayout()
        PnlSuperiorFamilia.SuspendLayout()
        CType(PBCancela, ComponentModel.ISupportInitialize).BeginInit()
        CType(PBGrava, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox3, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox1, ComponentModel.ISupportInitialize).BeginInit()
        PnlMsg.SuspendLayout()
        CType(PBClose, ComponentModel.ISupportInitialize).BeginInit()
        CType(PBNao, ComponentModel.ISupportInitialize).BeginInit()
        CType(PBEliminar, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' PnlSuperior
        ' 
        PnlSuperior.BackColor = Color.FromArgb(CByte(249), CByte(249), CByte(251))
        PnlSuperior.Controls.Add(LblNome)
        PnlSuperior.Dock = DockStyle.Top
        PnlSuperior.Location = New Point(0, 0)
        PnlSuperior.Name = "PnlSuperior"
        PnlSuperior.Size = New Size(1200, 41)
        PnlSuperior.TabIndex = 96
        ' 
        ' LblNome
        ' 
        LblNome.BackColor = Color.Transparent
        LblNome.Font = New Font("Segoe UI", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblNome.ForeColor = Color.FromArgb(CByte(51), CByte(55), CByte(60))
        LblNome.Location = New Point(17, 9)
        LblNome.Name = "LblNome"
        LblNome.Size = New Size(218, 22)
        LblNome.TabIndex = 91
        LblNome.Text = "LOJAS"
        LblNome.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' PnlSuperiorBlack
        ' 
        PnlSuperiorBlack.BackColor = Color.White
        PnlSuperiorBlack.Controls.Add(PictureBox4)
        PnlSuperiorBlack.Controls.Add(LblCancelar)
        PnlSuperiorBlack.Controls.Add(PBCancelar)
        PnlSuperiorBlack.Controls.Add(ShapeContainer23)
        PnlSuperiorBlack.Dock = DockStyle.Bottom
        PnlSuperiorBlack.Location = New Point(0, 542)
        PnlSuperiorBlack.Name = "PnlSuperiorBlack"
        PnlSuperiorBlack.Size = New Size(1200, 58)
        PnlSuperiorBlack.TabIndex = 99
        ' 
        ' PictureBox4
        ' 
        PictureBox4.BackColor = Color.White
        PictureBox4.ErrorImage = Nothing
        PictureBox4.Image = My.Resources.Resources.voltar_1_16x16
        PictureBox4.Location = New Point(25, 17)
        PictureBox4.Name = "PictureBox4"
        PictureBox4.Size = New Size(20, 20)
        PictureBox4.SizeMode = PictureBoxSizeMode.CenterImage
        PictureBox4.TabIndex = 97
        PictureBox4.TabStop = False
        ' 
        ' LblCancelar
        ' 
        LblCancelar.BackColor = Color.White
        LblCancelar.Cursor = Cursors.Hand
        LblCancelar.Font = New Font("Segoe UI", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblCancelar.ForeColor = Color.Black
        LblCancelar.Location = New Point(42, 17)
        LblCancelar.Name = "LblCancelar"
        LblCancelar.Size = New Size(78, 19)
        LblCancelar.TabIndex = 165
        LblCancelar.Text = "CANCELAR"
        LblCancelar.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' PBCancelar
        ' 
        PBCancelar.BackColor = Color.White
        PBCancelar.BackgroundImage = CType(resources.GetObject("PBCancelar.BackgroundImage"), Image)
        PBCancelar.Location = New Point(9, 5)
        PBCancelar.Name = "PBCancelar"
        PBCancelar.Size = New Size(118, 44)
        PBCancelar.SizeMode = PictureBoxSizeMode.StretchImage
        PBCancelar.TabIndex = 96
        PBCancelar.TabStop = False
        ' 
        ' ShapeContainer23
        ' 
        ShapeContainer23.Location = New Point(0, 0)
        ShapeContainer23.Margin = New Padding(0)
        ShapeContainer23.Name = "ShapeContainer23"
        ShapeContainer23.Shapes.AddRange(New PowerPacks.Shape() {RSCancelarVer})
        ShapeContainer23.Size = New Size(1200, 58)
        ShapeContainer23.TabIndex = 172
        ShapeContainer23.TabStop = False
        ' 
        ' RSCancelarVer
        ' 
        RSCancelarVer.BorderColor = Color.White
        RSCancelarVer.CornerRadius = 3
        RSCancelarVer.Location = New Point(16, 11)
        RSCancelarVer.Name = "RSCancelarVer"
        RSCancelarVer.Size = New Size(104, 31)
        RSCancelarVer.Visible = False
        ' 
        ' Panel3
        ' 
        Panel3.BackColor = Color.FromArgb(CByte(249), CByte(249), CByte(251))
        Panel3.Dock = DockStyle.Left
        Panel3.Location = New Point(0, 41)
        Panel3.Name = "Panel3"
        Panel3.Size = New Size(22, 501)
        Panel3.TabIndex = 100
        ' 
        ' PnlEsqPrincipal
        ' 
        PnlEsqPrincipal.BackColor = Color.White
        PnlEsqPrincipal.Controls.Add(PnlEsquerdo)
        PnlEsqPrincipal.Dock = DockStyle.Left
        PnlEsqPrincipal.Location = New Point(22, 41)
        PnlEsqPrincipal.Name = "PnlEsqPrincipal"
        PnlEsqPrincipal.Size = New Size(600, 501)
        PnlEsqPrincipal.TabIndex = 101
        ' 
        ' PnlEsquerdo
        ' 
        PnlEsquerdo.Controls.Add(PnlEsqDir2)
        PnlEsquerdo.Controls.Add(PnlEmpresas)
        PnlEsquerdo.Controls.Add(DGVLojas)
        PnlEsquerdo.Controls.Add(Panel11)
        PnlEsquerdo.Controls.Add(Panel6)
        PnlEsquerdo.Dock = DockStyle.Fill
        PnlEsquerdo.Location = New Point(0, 0)
        PnlEsquerdo.Name = "PnlEsquerdo"
        PnlEsquerdo.Size = New Size(600, 501)
        PnlEsquerdo.TabIndex = 159
        ' 
        ' PnlEsqDir2
        ' 
        PnlEsqDir2.BackColor = Color.FromArgb(CByte(249), CByte(249), CByte(251))
        PnlEsqDir2.Controls.Add(PnlEsqDir)
        PnlEsqDir2.Dock = DockStyle.Bottom
        PnlEsqDir2.Location = New Point(0, 429)
        PnlEsqDir2.Name = "PnlEsqDir2"
        PnlEsqDir2.Size = New Size(600, 48)
        PnlEsqDir2.TabIndex = 168
        PnlEsqDir2.Visible = False
        ' 
        ' PnlEsqDir
        ' 
        PnlEsqDir.BackColor = Color.White
        PnlEsqDir.Controls.Add(PictureBoxDireita)
        PnlEsqDir.Controls.Add(PictureBoxEsquerda)
        PnlEsqDir.Dock = DockStyle.Bottom
        PnlEsqDir.Location = New Point(0, 0)
        PnlEsqDir.Name = "PnlEsqDir"
        PnlEsqDir.Size = New Size(600, 48)
        PnlEsqDir.TabIndex = 13
        PnlEsqDir.Visible = False
        ' 
        ' PictureBoxDireita
        ' 
        PictureBoxDireita.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        PictureBoxDireita.BackColor = Color.White
        PictureBoxDireita.Cursor = Cursors.Hand
        PictureBoxDireita.Image = CType(resources.GetObject("PictureBoxDireita.Image"), Image)
        PictureBoxDireita.Location = New Point(559, 3)
        PictureBoxDireita.Name = "PictureBoxDireita"
        PictureBoxDireita.Size = New Size(20, 27)
        PictureBoxDireita.SizeMode = PictureBoxSizeMode.CenterImage
        PictureBoxDireita.TabIndex = 9
        PictureBoxDireita.TabStop = False
        PictureBoxDireita.Visible = False
        ' 
        ' PictureBoxEsquerda
        ' 
        PictureBoxEsquerda.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        PictureBoxEsquerda.BackColor = Color.White
        PictureBoxEsquerda.Cursor = Cursors.Hand
        PictureBoxEsquerda.Image = CType(resources.GetObject("PictureBoxEsquerda.Image"), Image)
        PictureBoxEsquerda.Location = New Point(14, 4)
        PictureBoxEsquerda.Name = "PictureBoxEsquerda"
        PictureBoxEsquerda.Size = New Size(20, 27)
        PictureBoxEsquerda.SizeMode = PictureBoxSizeMode.CenterImage
        PictureBoxEsquerda.TabIndex = 10
        PictureBoxEsquerda.TabStop = False
        PictureBoxEsquerda.Visible = False
        ' 
        ' PnlEmpresas
        ' 
        PnlEmpresas.BackColor = Color.Gainsboro
        PnlEmpresas.Controls.Add(pnlPrincipal)
        PnlEmpresas.Dock = DockStyle.Fill
        PnlEmpresas.Location = New Point(0, 87)
        PnlEmpresas.Name = "PnlEmpresas"
        PnlEmpresas.Size = New Size(600, 390)
        PnlEmpresas.TabIndex = 167
        PnlEmpresas.Visible = False
        ' 
        ' pnlPrincipal
        ' 
        pnlPrincipal.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        pnlPrincipal.BackColor = Color.White
        pnlPrincipal.Controls.Add(PnlEmp18)
        pnlPrincipal.Controls.Add(PnlEmp16)
        pnlPrincipal.Controls.Add(PnlEmp17)
        pnlPrincipal.Controls.Add(PnlEmp15)
        pnlPrincipal.Controls.Add(PnlEmp14)
        pnlPrincipal.Controls.Add(PnlEmp13)
        pnlPrincipal.Controls.Add(PnlEmp12)
        pnlPrincipal.Controls.Add(PnlEmp10)
        pnlPrincipal.Controls.Add(PnlEmp11)
        pnlPrincipal.Controls.Add(PnlEmp9)
        pnlPrincipal.Controls.Add(PnlEmp8)
        pnlPrincipal.Controls.Add(PnlEmp7)
        pnlPrincipal.Controls.Add(PnlEmp6)
        pnlPrincipal.Controls.Add(PnlEmp4)
        pnlPrincipal.Controls.Add(PnlEmp5)
        pnlPrincipal.Controls.Add(PnlEmp3)
        pnlPrincipal.Controls.Add(PnlEmp2)
        pnlPrincipal.Controls.Add(PnlEmp1)
        pnlPrincipal.Location = New Point(-100, -1)
        pnlPrincipal.Name = "pnlPrincipal"
        pnlPrincipal.Size = New Size(6000, 392)
        pnlPrincipal.TabIndex = 15
        ' 
        ' PnlEmp18
        ' 
        PnlEmp18.BackColor = Color.WhiteSmoke
        PnlEmp18.BackgroundImage = CType(resources.GetObject("PnlEmp18.BackgroundImage"), Image)
        PnlEmp18.Controls.Add(LblLocEmpresa18)
        PnlEmp18.Controls.Add(LblLocEmp18)
        PnlEmp18.Controls.Add(LblCodEmp18)
        PnlEmp18.Controls.Add(LblCodEmpresa18)
        PnlEmp18.Controls.Add(LblNomeEmpresa18)
        PnlEmp18.Controls.Add(PBDelEmp18)
        PnlEmp18.Controls.Add(ShapeContainer16)
        PnlEmp18.Cursor = Cursors.Default
        PnlEmp18.Location = New Point(2409, 240)
        PnlEmp18.Name = "PnlEmp18"
        PnlEmp18.Size = New Size(271, 97)
        PnlEmp18.TabIndex = 29
        PnlEmp18.Visible = False
        ' 
        ' LblLocEmpresa18
        ' 
        LblLocEmpresa18.BackColor = Color.White
        LblLocEmpresa18.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LblLocEmpresa18.Location = New Point(93, 67)
        LblLocEmpresa18.Name = "LblLocEmpresa18"
        LblLocEmpresa18.Size = New Size(82, 19)
        LblLocEmpresa18.TabIndex = 171
        LblLocEmpresa18.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' LblLocEmp18
        ' 
        LblLocEmp18.AutoSize = True
        LblLocEmp18.BackColor = Color.White
        LblLocEmp18.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LblLocEmp18.Location = New Point(19, 70)
        LblLocEmp18.Name = "LblLocEmp18"
        LblLocEmp18.Size = New Size(68, 15)
        LblLocEmp18.TabIndex = 170
        LblLocEmp18.Text = "Localização"
        ' 
        ' LblCodEmp18
        ' 
        LblCodEmp18.AutoSize = True
        LblCodEmp18.BackColor = Color.White
        LblCodEmp18.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LblCodEmp18.Location = New Point(19, 45)
        LblCodEmp18.Name = "LblCodEmp18"
        LblCodEmp18.Size = New Size(46, 15)
        LblCodEmp18.TabIndex = 106
        LblCodEmp18.Text = "Código"
        ' 
        ' LblCodEmpresa18
        ' 
        LblCodEmpresa18.BackColor = Color.White
        LblCodEmpresa18.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LblCodEmpresa18.Location = New Point(70, 43)
        LblCodEmpresa18.Name = "LblCodEmpresa18"
        LblCodEmpresa18.Size = New Size(80, 20)
        LblCodEmpresa18.TabIndex = 105
        LblCodEmpresa18.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' LblNomeEmpresa18
        ' 
        LblNomeEmpresa18.BackColor = Color.White
        LblNomeEmpresa18.Font = New Font("Segoe UI", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblNomeEmpresa18.Location = New Point(18, 20)
        LblNomeEmpresa18.Name = "LblNomeEmpresa18"
        LblNomeEmpresa18.Size = New Size(205, 19)
        LblNomeEmpresa18.TabIndex = 102
        LblNomeEmpresa18.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' PBDelEmp18
        ' 
        PBDelEmp18.BackColor = Color.White
        PBDelEmp18.BackgroundImage = CType(resources.GetObject("PBDelEmp18.BackgroundImage"), Image)
        PBDelEmp18.BackgroundImageLayout = ImageLayout.Center
        PBDelEmp18.Cursor = Cursors.Hand
        PBDelEmp18.ErrorImage = Nothing
        PBDelEmp18.Location = New Point(231, 10)
        PBDelEmp18.Name = "PBDelEmp18"
        PBDelEmp18.Size = New Size(27, 27)
        PBDelEmp18.SizeMode = PictureBoxSizeMode.CenterImage
        PBDelEmp18.TabIndex = 101
        PBDelEmp18.TabStop = False
        ' 
        ' ShapeContainer16
        ' 
        ShapeContainer16.Location = New Point(0, 0)
        ShapeContainer16.Margin = New Padding(0)
        ShapeContainer16.Name = "ShapeContainer16"
        ShapeContainer16.Shapes.AddRange(New PowerPacks.Shape() {RSPnl18})
        ShapeContainer16.Size = New Size(271, 97)
        ShapeContainer16.TabIndex = 107
        ShapeContainer16.TabStop = False
        ' 
        ' RSPnl18
        ' 
        RSPnl18.BackColor = Color.FromArgb(CByte(196), CByte(34), CByte(33))
        RSPnl18.BackStyle = PowerPacks.BackStyle.Opaque
        RSPnl18.BorderColor = Color.Red
        RSPnl18.CornerRadius = 5
        RSPnl18.Location = New Point(7, 4)
        RSPnl18.Name = "RSPnl18"
        RSPnl18.Size = New Size(256, 89)
        RSPnl18.Visible = False
        ' 
        ' PnlEmp16
        ' 
        PnlEmp16.BackColor = Color.WhiteSmoke
        PnlEmp16.BackgroundImage = CType(resources.GetObject("PnlEmp16.BackgroundImage"), Image)
        PnlEmp16.Controls.Add(LblLocEmpresa16)
        PnlEmp16.Controls.Add(LblLocEmp16)
        PnlEmp16.Controls.Add(LblCodEmpresa16)
        PnlEmp16.Controls.Add(LblCodEmp16)
        PnlEmp16.Controls.Add(LblNomeEmpresa16)
        PnlEmp16.Controls.Add(PBDelEmp16)
        PnlEmp16.Controls.Add(ShapeContainer17)
        PnlEmp16.Cursor = Cursors.Default
        PnlEmp16.Location = New Point(2409, 127)
        PnlEmp16.Name = "PnlEmp16"
        PnlEmp16.Size = New Size(271, 97)
        PnlEmp16.TabIndex = 30
        PnlEmp16.Visible = False
        ' 
        ' LblLocEmpresa16
        ' 
        LblLocEmpresa16.BackColor = Color.White
        LblLocEmpresa16.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LblLocEmpresa16.Location = New Point(92, 67)
        LblLocEmpresa16.Name = "LblLocEmpresa16"
        LblLocEmpresa16.Size = New Size(82, 19)
        LblLocEmpresa16.TabIndex = 171
        LblLocEmpresa16.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' LblLocEmp16
        ' 
        LblLocEmp16.AutoSize = True
        LblLocEmp16.BackColor = Color.White
        LblLocEmp16.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LblLocEmp16.Location = New Point(18, 70)
        LblLocEmp16.Name = "LblLocEmp16"
        LblLocEmp16.Size = New Size(68, 15)
        LblLocEmp16.TabIndex = 170
        LblLocEmp16.Text = "Localização"
        ' 
        ' LblCodEmpresa16
        ' 
        LblCodEmpresa16.BackColor = Color.White
        LblCodEmpresa16.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LblCodEmpresa16.Location = New Point(70, 44)
        LblCodEmpresa16.Name = "LblCodEmpresa16"
        LblCodEmpresa16.Size = New Size(80, 20)
        LblCodEmpresa16.TabIndex = 105
        LblCodEmpresa16.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' LblCodEmp16
        ' 
        LblCodEmp16.AutoSize = True
        LblCodEmp16.BackColor = Color.White
        LblCodEmp16.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LblCodEmp16.Location = New Point(18, 46)
        LblCodEmp16.Name = "LblCodEmp16"
        LblCodEmp16.Size = New Size(46, 15)
        LblCodEmp16.TabIndex = 103
        LblCodEmp16.Text = "Código"
        ' 
        ' LblNomeEmpresa16
        ' 
        LblNomeEmpresa16.BackColor = Color.White
        LblNomeEmpresa16.Font = New Font("Segoe UI", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblNomeEmpresa16.Location = New Point(18, 20)
        LblNomeEmpresa16.Name = "LblNomeEmpresa16"
        LblNomeEmpresa16.Size = New Size(205, 19)
        LblNomeEmpresa16.TabIndex = 102
        LblNomeEmpresa16.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' PBDelEmp16
        ' 
        PBDelEmp16.BackColor = Color.White
        PBDelEmp16.BackgroundImage = CType(resources.GetObject("PBDelEmp16.BackgroundImage"), Image)
        PBDelEmp16.BackgroundImageLayout = ImageLayout.Center
        PBDelEmp16.Cursor = Cursors.Hand
        PBDelEmp16.ErrorImage = Nothing
        PBDelEmp16.Location = New Point(231, 10)
        PBDelEmp16.Name = "PBDelEmp16"
        PBDelEmp16.Size = New Size(27, 27)
        PBDelEmp16.SizeMode = PictureBoxSizeMode.CenterImage
        PBDelEmp16.TabIndex = 101
        PBDelEmp16.TabStop = False
        ' 
        ' ShapeContainer17
        ' 
        ShapeContainer17.Location = New Point(0, 0)
        ShapeContainer17.Margin = New Padding(0)
        ShapeContainer17.Name = "ShapeContainer17"
        ShapeContainer17.Shapes.AddRange(New PowerPacks.Shape() {RSPnl16})
        ShapeContainer17.Size = New Size(271, 97)
        ShapeContainer17.TabIndex = 106
        ShapeContainer17.TabStop = False
        ' 
        ' RSPnl16
        ' 
        RSPnl16.BackColor = Color.FromArgb(CByte(196), CByte(34), CByte(33))
        RSPnl16.BackStyle = PowerPacks.BackStyle.Opaque
        RSPnl16.BorderColor = Color.Red
        RSPnl16.CornerRadius = 5
        RSPnl16.Location = New Point(7, 4)
        RSPnl16.Name = "RSPnl16"
        RSPnl16.Size = New Size(256, 89)
        RSPnl16.Visible = False
        ' 
        ' PnlEmp17
        ' 
        PnlEmp17.BackColor = Color.WhiteSmoke
        PnlEmp17.BackgroundImage = CType(resources.GetObject("PnlEmp17.BackgroundImage"), Image)
        PnlEmp17.Controls.Add(LblLocEmpresa17)
        PnlEmp17.Controls.Add(LblLocEmp17)
        PnlEmp17.Controls.Add(LblCodEmpresa17)
        PnlEmp17.Controls.Add(LblCodEmp17)
        PnlEmp17.Controls.Add(LblNomeEmpresa17)
        PnlEmp17.Controls.Add(PBDelEmp17)
        PnlEmp17.Controls.Add(ShapeContainer18)
        PnlEmp17.Cursor = Cursors.Default
        PnlEmp17.Location = New Point(2114, 240)
        PnlEmp17.Name = "PnlEmp17"
        PnlEmp17.Size = New Size(271, 97)
        PnlEmp17.TabIndex = 26
        PnlEmp17.Visible = False
        ' 
        ' LblLocEmpresa17
        ' 
        LblLocEmpresa17.BackColor = Color.White
        LblLocEmpresa17.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LblLocEmpresa17.Location = New Point(91, 68)
        LblLocEmpresa17.Name = "LblLocEmpresa17"
        LblLocEmpresa17.Size = New Size(82, 19)
        LblLocEmpresa17.TabIndex = 171
        LblLocEmpresa17.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' LblLocEmp17
        ' 
        LblLocEmp17.AutoSize = True
        LblLocEmp17.BackColor = Color.White
        LblLocEmp17.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LblLocEmp17.Location = New Point(17, 71)
        LblLocEmp17.Name = "LblLocEmp17"
        LblLocEmp17.Size = New Size(68, 15)
        LblLocEmp17.TabIndex = 170
        LblLocEmp17.Text = "Localização"
        ' 
        ' LblCodEmpresa17
        ' 
        LblCodEmpresa17.BackColor = Color.White
        LblCodEmpresa17.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LblCodEmpresa17.Location = New Point(70, 44)
        LblCodEmpresa17.Name = "LblCodEmpresa17"
        LblCodEmpresa17.Size = New Size(80, 20)
        LblCodEmpresa17.TabIndex = 105
        LblCodEmpresa17.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' LblCodEmp17
        ' 
        LblCodEmp17.AutoSize = True
        LblCodEmp17.BackColor = Color.White
        LblCodEmp17.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LblCodEmp17.Location = New Point(18, 46)
        LblCodEmp17.Name = "LblCodEmp17"
        LblCodEmp17.Size = New Size(46, 15)
        LblCodEmp17.TabIndex = 103
        LblCodEmp17.Text = "Código"
        ' 
        ' LblNomeEmpresa17
        ' 
        LblNomeEmpresa17.BackColor = Color.White
        LblNomeEmpresa17.Font = New Font("Segoe UI", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblNomeEmpresa17.Location = New Point(18, 20)
        LblNomeEmpresa17.Name = "LblNomeEmpresa17"
        LblNomeEmpresa17.Size = New Size(205, 19)
        LblNomeEmpresa17.TabIndex = 102
        LblNomeEmpresa17.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' PBDelEmp17
        ' 
        PBDelEmp17.BackColor = Color.White
        PBDelEmp17.BackgroundImage = CType(resources.GetObject("PBDelEmp17.BackgroundImage"), Image)
        PBDelEmp17.BackgroundImageLayout = ImageLayout.Center
        PBDelEmp17.Cursor = Cursors.Hand
        PBDelEmp17.ErrorImage = Nothing
        PBDelEmp17.Location = New Point(228, 10)
        PBDelEmp17.Name = "PBDelEmp17"
        PBDelEmp17.Size = New Size(27, 27)
        PBDelEmp17.SizeMode = PictureBoxSizeMode.CenterImage
        PBDelEmp17.TabIndex = 101
        PBDelEmp17.TabStop = False
        ' 
        ' ShapeContainer18
        ' 
        ShapeContainer18.Location = New Point(0, 0)
        ShapeContainer18.Margin = New Padding(0)
        ShapeContainer18.Name = "ShapeContainer18"
        ShapeContainer18.Shapes.AddRange(New PowerPacks.Shape() {RSPnl17})
        ShapeContainer18.Size = New Size(271, 97)
        ShapeContainer18.TabIndex = 106
        ShapeContainer18.TabStop = False
        ' 
        ' RSPnl17
        ' 
        RSPnl17.BackColor = Color.FromArgb(CByte(196), CByte(34), CByte(33))
        RSPnl17.BackStyle = PowerPacks.BackStyle.Opaque
        RSPnl17.BorderColor = Color.Red
        RSPnl17.CornerRadius = 5
        RSPnl17.Location = New Point(7, 4)
        RSPnl17.Name = "RSPnl17"
        RSPnl17.Size = New Size(256, 89)
        RSPnl17.Visible = False
        ' 
        ' PnlEmp15
        ' 
        PnlEmp15.BackColor = Color.WhiteSmoke
        PnlEmp15.BackgroundImage = CType(resources.GetObject("PnlEmp15.BackgroundImage"), Image)
        PnlEmp15.Controls.Add(LblLocEmpresa15)
        PnlEmp15.Controls.Add(LblLocEmp15)
        PnlEmp15.Controls.Add(LblCodEmpresa15)
        PnlEmp15.Controls.Add(LblCodEmp15)
        PnlEmp15.Controls.Add(LblNomeEmpresa15)
        PnlEmp15.Controls.Add(PBDelEmp15)
        PnlEmp15.Controls.Add(ShapeContainer19)
        PnlEmp15.Cursor = Cursors.Default
        PnlEmp15.Location = New Point(2114, 127)
        PnlEmp15.Name = "PnlEmp15"
        PnlEmp15.Size = New Size(271, 97)
        PnlEmp15.TabIndex = 27
        PnlEmp15.Visible = False
        ' 
        ' LblLocEmpresa15
        ' 
        LblLocEmpresa15.BackColor = Color.White
        LblLocEmpresa15.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LblLocEmpresa15.Location = New Point(90, 67)
        LblLocEmpresa15.Name = "LblLocEmpresa15"
        LblLocEmpresa15.Size = New Size(82, 19)
        LblLocEmpresa15.TabIndex = 171
        LblLocEmpresa15.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' LblLocEmp15
        ' 
        LblLocEmp15.AutoSize = True
        LblLocEmp15.BackColor = Color.White
        LblLocEmp15.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LblLocEmp15.Location = New Point(16, 70)
        LblLocEmp15.Name = "LblLocEmp15"
        LblLocEmp15.Size = New Size(68, 15)
        LblLocEmp15.TabIndex = 170
        LblLocEmp15.Text = "Localização"
        ' 
        ' LblCodEmpresa15
        ' 
        LblCodEmpresa15.BackColor = Color.White
        LblCodEmpresa15.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LblCodEmpresa15.Location = New Point(70, 44)
        LblCodEmpresa15.Name = "LblCodEmpresa15"
        LblCodEmpresa15.Size = New Size(80, 20)
        LblCodEmpresa15.TabIndex = 105
        LblCodEmpresa15.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' LblCodEmp15
        ' 
        LblCodEmp15.AutoSize = True
        LblCodEmp15.BackColor = Color.White
        LblCodEmp15.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LblCodEmp15.Location = New Point(18, 46)
        LblCodEmp15.Name = "LblCodEmp15"
        LblCodEmp15.Size = New Size(46, 15)
        LblCodEmp15.TabIndex = 103
        LblCodEmp15.Text = "Código"
        ' 
        ' LblNomeEmpresa15
        ' 
        LblNomeEmpresa15.BackColor = Color.White
        LblNomeEmpresa15.Font = New Font("Segoe UI", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblNomeEmpresa15.Location = New Point(18, 20)
        LblNomeEmpresa15.Name = "LblNomeEmpresa15"
        LblNomeEmpresa15.Size = New Size(205, 19)
        LblNomeEmpresa15.TabIndex = 102
        LblNomeEmpresa15.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' PBDelEmp15
        ' 
        PBDelEmp15.BackColor = Color.White
        PBDelEmp15.BackgroundImage = CType(resources.GetObject("PBDelEmp15.BackgroundImage"), Image)
        PBDelEmp15.BackgroundImageLayout = ImageLayout.Center
        PBDelEmp15.Cursor = Cursors.Hand
        PBDelEmp15.ErrorImage = Nothing
        PBDelEmp15.Location = New Point(228, 10)
        PBDelEmp15.Name = "PBDelEmp15"
        PBDelEmp15.Size = New Size(27, 27)
        PBDelEmp15.SizeMode = PictureBoxSizeMode.CenterImage
        PBDelEmp15.TabIndex = 101
        PBDelEmp15.TabStop = False
        ' 
        ' ShapeContainer19
        ' 
        ShapeContainer19.Location = New Point(0, 0)
        ShapeContainer19.Margin = New Padding(0)
        ShapeContainer19.Name = "ShapeContainer19"
        ShapeContainer19.Shapes.AddRange(New PowerPacks.Shape() {RSPnl15})
        ShapeContainer19.Size = New Size(271, 97)
        ShapeContainer19.TabIndex = 106
        ShapeContainer19.TabStop = False
        ' 
        ' RSPnl15
        ' 
        RSPnl15.BackColor = Color.FromArgb(CByte(196), CByte(34), CByte(33))
        RSPnl15.BackStyle = PowerPacks.BackStyle.Opaque
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub


End Class
