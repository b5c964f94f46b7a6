Partial Class FrmPrincipalV2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPrincipalV2))
        Me.PnlSuperior = New System.Windows.Forms.Panel()
        Me.LblInformacao = New System.Windows.Forms.Label()
        Me.PBLogoEmpresa = New System.Windows.Forms.PictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PBConfig = New System.Windows.Forms.PictureBox()
        Me.LblEmpresaNome = New System.Windows.Forms.Label()
        Me.LblNEmpr = New System.Windows.Forms.Label()
        Me.PBAllEmpresas = New System.Windows.Forms.PictureBox()
        Me.LblEmpr = New System.Windows.Forms.Label()
        Me.PBHome = New System.Windows.Forms.PictureBox()
        Me.PBRestaurar = New System.Windows.Forms.PictureBox()
        Me.PBMinimizar = New System.Windows.Forms.PictureBox()
        Me.PBMax = New System.Windows.Forms.PictureBox()
        Me.PBConfiguracoes = New System.Windows.Forms.PictureBox()
        Me.PBAvisos = New System.Windows.Forms.PictureBox()
        Me.PBMaximizar = New System.Windows.Forms.PictureBox()
        Me.PBMostrarEmpresas = New System.Windows.Forms.PictureBox()
        Me.CmbEmpresas = New System.Windows.Forms.ComboBox()
        Me.PBEmpresa = New System.Windows.Forms.PictureBox()
        Me.PBLogout = New System.Windows.Forms.PictureBox()
        Me.TimerRelogio = New System.Windows.Forms.Timer(Me.components)
        Me.PnlGlobal = New System.Windows.Forms.Panel()
        Me.PnlOutrosV2 = New System.Windows.Forms.Panel()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.PBIngredientes = New System.Windows.Forms.PictureBox()
        Me.LblIngredientes = New System.Windows.Forms.Label()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.PBIsencoes = New System.Windows.Forms.PictureBox()
        Me.LblIsencoes = New System.Windows.Forms.Label()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.PBCBarras = New System.Windows.Forms.PictureBox()
        Me.LblCBarras = New System.Windows.Forms.Label()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.PBUtilizadores = New System.Windows.Forms.PictureBox()
        Me.LblUtilizadores = New System.Windows.Forms.Label()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.PBEspeciais = New System.Windows.Forms.PictureBox()
        Me.LblEspeciais = New System.Windows.Forms.Label()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.PBOperadores = New System.Windows.Forms.PictureBox()
        Me.LblOperadores = New System.Windows.Forms.Label()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.PBClientes = New System.Windows.Forms.PictureBox()
        Me.LblClientes = New System.Windows.Forms.Label()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.PBNutrientes = New System.Windows.Forms.PictureBox()
        Me.LblNutrientes = New System.Windows.Forms.Label()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.PBFornecedores = New System.Windows.Forms.PictureBox()
        Me.LblFornecedores = New System.Windows.Forms.Label()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.PBCartoes = New System.Windows.Forms.PictureBox()
        Me.LblCartoes = New System.Windows.Forms.Label()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.PBDocumentos = New System.Windows.Forms.PictureBox()
        Me.LblDocumentos = New System.Windows.Forms.Label()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.PBPromocoes = New System.Windows.Forms.PictureBox()
        Me.LblPromocoes = New System.Windows.Forms.Label()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.PBPrecos = New System.Windows.Forms.PictureBox()
        Me.LblPrecos = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.PBModoPagamento = New System.Windows.Forms.PictureBox()
        Me.LblModoPagamento = New System.Windows.Forms.Label()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.PBMapas = New System.Windows.Forms.PictureBox()
        Me.LblMapas = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.PBVendedores = New System.Windows.Forms.PictureBox()
        Me.LblVendedores = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.PBTarefas = New System.Windows.Forms.PictureBox()
        Me.LblTarefas = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.PBStocks = New System.Windows.Forms.PictureBox()
        Me.LblStocks = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.PBATalhos = New System.Windows.Forms.PictureBox()
        Me.LblAtalhosOcultos = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.LblMenu = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PnlImportacaoArtigosV2 = New System.Windows.Forms.Panel()
        Me.BtnImportacaoArtigosV2 = New System.Windows.Forms.Button()
        Me.PnlVisualizacaoV2 = New System.Windows.Forms.Panel()
        Me.BtnVisualizacaoV2 = New System.Windows.Forms.Button()
        Me.PnlDepartamentosV2 = New System.Windows.Forms.Panel()
        Me.BtnDepartamentosV2 = New System.Windows.Forms.Button()
        Me.PnlLojasV2 = New System.Windows.Forms.Panel()
        Me.BtnLojasV2 = New System.Windows.Forms.Button()
        Me.PnlUtilizadoresV2 = New System.Windows.Forms.Panel()
        Me.BtnUtilizadoresV2 = New System.Windows.Forms.Button()
        Me.PnlTaxasV2 = New System.Windows.Forms.Panel()
        Me.BtnTaxasV2 = New System.Windows.Forms.Button()
        Me.PnlUnidadesV2 = New System.Windows.Forms.Panel()
        Me.BtnUnidadesV2 = New System.Windows.Forms.Button()
        Me.PnlArtigosV2 = New System.Windows.Forms.Panel()
        Me.BtnArtigosV2 = New System.Windows.Forms.Button()
        Me.PnlFamiliasV2 = New System.Windows.Forms.Panel()
        Me.BtnFamiliasV2 = New System.Windows.Forms.Button()
        Me.IconSystemTray = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.TTBarraFechada = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlLicenca = New System.Windows.Forms.Panel()
        Me.LblSair = New System.Windows.Forms.Label()
        Me.PBTerminarSessao = New System.Windows.Forms.PictureBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LblData = New System.Windows.Forms.Label()
        Me.PBRelogio = New System.Windows.Forms.PictureBox()
        Me.lblRelogio = New System.Windows.Forms.Label()
        Me.PnlEsquerdo = New System.Windows.Forms.Panel()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.BtnOutros = New System.Windows.Forms.Button()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.BtnImportacaoArtigos = New System.Windows.Forms.Button()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.BtnVisualizacao = New System.Windows.Forms.Button()
        Me.PBLogoTexto = New System.Windows.Forms.PictureBox()
        Me.PBLogo = New System.Windows.Forms.PictureBox()
        Me.BtnDepartamentos = New System.Windows.Forms.Button()
        Me.BtnLojas = New System.Windows.Forms.Button()
        Me.PnlBarraBotoes = New System.Windows.Forms.Panel()
        Me.BtnUnidades = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.BtnTaxas = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.BtnUtilizadores = New System.Windows.Forms.Button()
        Me.BtnFamilias = New System.Windows.Forms.Button()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PBFoto = New System.Windows.Forms.PictureBox()
        Me.LblBemVindo = New System.Windows.Forms.Label()
        Me.LblUserName = New System.Windows.Forms.Label()
        Me.PBBackFoto = New System.Windows.Forms.PictureBox()
        Me.BtnArtigos = New System.Windows.Forms.Button()
        Me.PnlLinhaSuperior = New System.Windows.Forms.Panel()
        Me.PBBaixo = New System.Windows.Forms.PictureBox()
        Me.PBCantoSuperiorEsquerdo = New System.Windows.Forms.PictureBox()
        Me.TimerInfoRolante = New System.Windows.Forms.Timer(Me.components)
        Me.PnlSuperior.SuspendLayout()
        CType(Me.PBLogoEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBConfig, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBAllEmpresas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBHome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRestaurar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMinimizar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBConfiguracoes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBAvisos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMaximizar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMostrarEmpresas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBLogout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlGlobal.SuspendLayout()
        Me.PnlOutrosV2.SuspendLayout()
        Me.Panel33.SuspendLayout()
        CType(Me.PBIngredientes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel31.SuspendLayout()
        CType(Me.PBIsencoes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel29.SuspendLayout()
        CType(Me.PBCBarras, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel27.SuspendLayout()
        CType(Me.PBUtilizadores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEspeciais, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel25.SuspendLayout()
        CType(Me.PBOperadores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel23.SuspendLayout()
        CType(Me.PBNutrientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBFornecedores, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel21.SuspendLayout()
        CType(Me.PBCartoes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBDocumentos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel19.SuspendLayout()
        CType(Me.PBPromocoes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBPrecos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel17.SuspendLayout()
        CType(Me.PBModoPagamento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMapas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel15.SuspendLayout()
        CType(Me.PBVendedores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBTarefas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel13.SuspendLayout()
        CType(Me.PBStocks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBATalhos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        Me.PnlImportacaoArtigosV2.SuspendLayout()
        Me.PnlVisualizacaoV2.SuspendLayout()
        Me.PnlDepartamentosV2.SuspendLayout()
        Me.PnlLojasV2.SuspendLayout()
        Me.PnlUtilizadoresV2.SuspendLayout()
        Me.PnlTaxasV2.SuspendLayout()
        Me.PnlUnidadesV2.SuspendLayout()
        Me.PnlArtigosV2.SuspendLayout()
        Me.PnlFamiliasV2.SuspendLayout()
        Me.pnlLicenca.SuspendLayout()
        CType(Me.PBTerminarSessao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRelogio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEsquerdo.SuspendLayout()
        CType(Me.PBLogoTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBFoto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBackFoto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBaixo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBCantoSuperiorEsquerdo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PnlSuperior
        '
        Me.PnlSuperior.BackColor = System.Drawing.Color.White
        Me.PnlSuperior.Controls.Add(Me.LblInformacao)
        Me.PnlSuperior.Controls.Add(Me.PBLogoEmpresa)
        Me.PnlSuperior.Controls.Add(Me.Panel3)
        Me.PnlSuperior.Controls.Add(Me.PBConfig)
        Me.PnlSuperior.Controls.Add(Me.LblEmpresaNome)
        Me.PnlSuperior.Controls.Add(Me.LblNEmpr)
        Me.PnlSuperior.Controls.Add(Me.PBAllEmpresas)
        Me.PnlSuperior.Controls.Add(Me.LblEmpr)
        Me.PnlSuperior.Controls.Add(Me.PBHome)
        Me.PnlSuperior.Controls.Add(Me.PBRestaurar)
        Me.PnlSuperior.Controls.Add(Me.PBMinimizar)
        Me.PnlSuperior.Controls.Add(Me.PBMax)
        Me.PnlSuperior.Controls.Add(Me.PBConfiguracoes)
        Me.PnlSuperior.Controls.Add(Me.PBAvisos)
        Me.PnlSuperior.Controls.Add(Me.PBMaximizar)
        Me.PnlSuperior.Controls.Add(Me.PBMostrarEmpresas)
        Me.PnlSuperior.Controls.Add(Me.CmbEmpresas)
        Me.PnlSuperior.Controls.Add(Me.PBEmpresa)
        Me.PnlSuperior.Controls.Add(Me.PBLogout)
        Me.PnlSuperior.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperior.Location = New System.Drawing.Point(240, 0)
        Me.PnlSuperior.Name = "PnlSuperior"
        Me.PnlSuperior.Size = New System.Drawing.Size(1126, 60)
        Me.PnlSuperior.TabIndex = 7
        '
        'LblInformacao
        '
        Me.LblInformacao.BackColor = System.Drawing.Color.White
        Me.LblInformacao.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInformacao.ForeColor = System.Drawing.Color.Silver
        Me.LblInformacao.Location = New System.Drawing.Point(29, 43)
        Me.LblInformacao.Name = "LblInformacao"
        Me.LblInformacao.Size = New System.Drawing.Size(227, 12)
        Me.LblInformacao.TabIndex = 109
        '
        'PBLogoEmpresa
        '
        Me.PBLogoEmpresa.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBLogoEmpresa.BackColor = System.Drawing.Color.White
        Me.PBLogoEmpresa.Image = My.Resources.Resources.grey_logotipo_galdetra_36x36
        Me.PBLogoEmpresa.Location = New System.Drawing.Point(436, 11)
        Me.PBLogoEmpresa.Name = "PBLogoEmpresa"
        Me.PBLogoEmpresa.Size = New System.Drawing.Size(107, 37)
        Me.PBLogoEmpresa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBLogoEmpresa.TabIndex = 108
        Me.PBLogoEmpresa.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.Silver
        Me.Panel3.Location = New System.Drawing.Point(1071, 13)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1, 32)
        Me.Panel3.TabIndex = 107
        '
        'PBConfig
        '
        Me.PBConfig.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBConfig.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.PBConfig.BackgroundImage = My.Resources.Resources.Config_dark
        Me.PBConfig.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBConfig.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBConfig.Location = New System.Drawing.Point(1084, 11)
        Me.PBConfig.Name = "PBConfig"
        Me.PBConfig.Size = New System.Drawing.Size(30, 32)
        Me.PBConfig.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBConfig.TabIndex = 25
        Me.PBConfig.TabStop = False
        '
        'LblEmpresaNome
        '
        Me.LblEmpresaNome.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblEmpresaNome.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEmpresaNome.ForeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.LblEmpresaNome.Location = New System.Drawing.Point(648, 29)
        Me.LblEmpresaNome.Name = "LblEmpresaNome"
        Me.LblEmpresaNome.Size = New System.Drawing.Size(257, 14)
        Me.LblEmpresaNome.TabIndex = 24
        Me.LblEmpresaNome.Text = "Empresa"
        Me.LblEmpresaNome.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblNEmpr
        '
        Me.LblNEmpr.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblNEmpr.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.LblNEmpr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblNEmpr.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNEmpr.Location = New System.Drawing.Point(975, 20)
        Me.LblNEmpr.Name = "LblNEmpr"
        Me.LblNEmpr.Size = New System.Drawing.Size(79, 13)
        Me.LblNEmpr.TabIndex = 22
        Me.LblNEmpr.Text = "Empresas"
        Me.LblNEmpr.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PBAllEmpresas
        '
        Me.PBAllEmpresas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBAllEmpresas.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.PBAllEmpresas.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBAllEmpresas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBAllEmpresas.Location = New System.Drawing.Point(973, 11)
        Me.PBAllEmpresas.Name = "PBAllEmpresas"
        Me.PBAllEmpresas.Size = New System.Drawing.Size(83, 32)
        Me.PBAllEmpresas.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBAllEmpresas.TabIndex = 23
        Me.PBAllEmpresas.TabStop = False
        '
        'LblEmpr
        '
        Me.LblEmpr.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblEmpr.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEmpr.Location = New System.Drawing.Point(728, 13)
        Me.LblEmpr.Name = "LblEmpr"
        Me.LblEmpr.Size = New System.Drawing.Size(177, 16)
        Me.LblEmpr.TabIndex = 21
        Me.LblEmpr.Text = "Empresa"
        Me.LblEmpr.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PBHome
        '
        Me.PBHome.BackColor = System.Drawing.Color.Transparent
        Me.PBHome.BackgroundImage = My.Resources.Resources.home_dark
        Me.PBHome.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBHome.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBHome.Location = New System.Drawing.Point(29, 11)
        Me.PBHome.Name = "PBHome"
        Me.PBHome.Size = New System.Drawing.Size(30, 32)
        Me.PBHome.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBHome.TabIndex = 20
        Me.PBHome.TabStop = False
        '
        'PBRestaurar
        '
        Me.PBRestaurar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBRestaurar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBRestaurar.Image = CType(resources.GetObject("PBRestaurar.Image"), System.Drawing.Image)
        Me.PBRestaurar.Location = New System.Drawing.Point(156, 13)
        Me.PBRestaurar.Name = "PBRestaurar"
        Me.PBRestaurar.Size = New System.Drawing.Size(28, 27)
        Me.PBRestaurar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBRestaurar.TabIndex = 17
        Me.PBRestaurar.TabStop = False
        Me.PBRestaurar.Visible = False
        '
        'PBMinimizar
        '
        Me.PBMinimizar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBMinimizar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMinimizar.Image = CType(resources.GetObject("PBMinimizar.Image"), System.Drawing.Image)
        Me.PBMinimizar.Location = New System.Drawing.Point(122, 13)
        Me.PBMinimizar.Name = "PBMinimizar"
        Me.PBMinimizar.Size = New System.Drawing.Size(28, 27)
        Me.PBMinimizar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMinimizar.TabIndex = 16
        Me.PBMinimizar.TabStop = False
        Me.PBMinimizar.Visible = False
        '
        'PBMax
        '
        Me.PBMax.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMax.Image = My.Resources.Resources.seta_abrir_menu
        Me.PBMax.Location = New System.Drawing.Point(-1, -2)
        Me.PBMax.Name = "PBMax"
        Me.PBMax.Size = New System.Drawing.Size(24, 60)
        Me.PBMax.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMax.TabIndex = 15
        Me.PBMax.TabStop = False
        Me.PBMax.Visible = False
        '
        'PBConfiguracoes
        '
        Me.PBConfiguracoes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBConfiguracoes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBConfiguracoes.Image = CType(resources.GetObject("PBConfiguracoes.Image"), System.Drawing.Image)
        Me.PBConfiguracoes.Location = New System.Drawing.Point(281, 13)
        Me.PBConfiguracoes.Name = "PBConfiguracoes"
        Me.PBConfiguracoes.Size = New System.Drawing.Size(28, 27)
        Me.PBConfiguracoes.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBConfiguracoes.TabIndex = 13
        Me.PBConfiguracoes.TabStop = False
        Me.PBConfiguracoes.Visible = False
        '
        'PBAvisos
        '
        Me.PBAvisos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBAvisos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBAvisos.Image = CType(resources.GetObject("PBAvisos.Image"), System.Drawing.Image)
        Me.PBAvisos.Location = New System.Drawing.Point(316, 13)
        Me.PBAvisos.Name = "PBAvisos"
        Me.PBAvisos.Size = New System.Drawing.Size(28, 27)
        Me.PBAvisos.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBAvisos.TabIndex = 12
        Me.PBAvisos.TabStop = False
        Me.PBAvisos.Visible = False
        '
        'PBMaximizar
        '
        Me.PBMaximizar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBMaximizar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMaximizar.Image = CType(resources.GetObject("PBMaximizar.Image"), System.Drawing.Image)
        Me.PBMaximizar.Location = New System.Drawing.Point(190, 13)
        Me.PBMaximizar.Name = "PBMaximizar"
        Me.PBMaximizar.Size = New System.Drawing.Size(30, 30)
        Me.PBMaximizar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMaximizar.TabIndex = 11
        Me.PBMaximizar.TabStop = False
        Me.PBMaximizar.Visible = False
        '
        'PBMostrarEmpresas
        '
        Me.PBMostrarEmpresas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBMostrarEmpresas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMostrarEmpresas.Location = New System.Drawing.Point(390, 12)
        Me.PBMostrarEmpresas.Name = "PBMostrarEmpresas"
        Me.PBMostrarEmpresas.Size = New System.Drawing.Size(22, 22)
        Me.PBMostrarEmpresas.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMostrarEmpresas.TabIndex = 10
        Me.PBMostrarEmpresas.TabStop = False
        Me.PBMostrarEmpresas.Visible = False
        '
        'CmbEmpresas
        '
        Me.CmbEmpresas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmbEmpresas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbEmpresas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbEmpresas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbEmpresas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.CmbEmpresas.Location = New System.Drawing.Point(257, 31)
        Me.CmbEmpresas.Name = "CmbEmpresas"
        Me.CmbEmpresas.Size = New System.Drawing.Size(155, 23)
        Me.CmbEmpresas.TabIndex = 0
        Me.CmbEmpresas.Tag = ""
        Me.CmbEmpresas.Visible = False
        '
        'PBEmpresa
        '
        Me.PBEmpresa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBEmpresa.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.PBEmpresa.BackgroundImage = My.Resources.Resources.empresa_16x16
        Me.PBEmpresa.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBEmpresa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBEmpresa.Location = New System.Drawing.Point(941, 11)
        Me.PBEmpresa.Name = "PBEmpresa"
        Me.PBEmpresa.Size = New System.Drawing.Size(34, 32)
        Me.PBEmpresa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBEmpresa.TabIndex = 9
        Me.PBEmpresa.TabStop = False
        '
        'PBLogout
        '
        Me.PBLogout.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBLogout.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBLogout.Location = New System.Drawing.Point(350, 13)
        Me.PBLogout.Name = "PBLogout"
        Me.PBLogout.Size = New System.Drawing.Size(28, 27)
        Me.PBLogout.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBLogout.TabIndex = 6
        Me.PBLogout.TabStop = False
        Me.PBLogout.Visible = False
        '
        'TimerRelogio
        '
        Me.TimerRelogio.Enabled = True
        '
        'PnlGlobal
        '
        Me.PnlGlobal.BackColor = System.Drawing.Color.White
        Me.PnlGlobal.Controls.Add(Me.PnlOutrosV2)
        Me.PnlGlobal.Controls.Add(Me.PnlImportacaoArtigosV2)
        Me.PnlGlobal.Controls.Add(Me.PnlVisualizacaoV2)
        Me.PnlGlobal.Controls.Add(Me.PnlDepartamentosV2)
        Me.PnlGlobal.Controls.Add(Me.PnlLojasV2)
        Me.PnlGlobal.Controls.Add(Me.PnlUtilizadoresV2)
        Me.PnlGlobal.Controls.Add(Me.PnlTaxasV2)
        Me.PnlGlobal.Controls.Add(Me.PnlUnidadesV2)
        Me.PnlGlobal.Controls.Add(Me.PnlArtigosV2)
        Me.PnlGlobal.Controls.Add(Me.PnlFamiliasV2)
        Me.PnlGlobal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlGlobal.Location = New System.Drawing.Point(240, 60)
        Me.PnlGlobal.Name = "PnlGlobal"
        Me.PnlGlobal.Size = New System.Drawing.Size(1126, 708)
        Me.PnlGlobal.TabIndex = 31
        '
        'PnlOutrosV2
        '
        Me.PnlOutrosV2.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.PnlOutrosV2.Controls.Add(Me.Panel37)
        Me.PnlOutrosV2.Controls.Add(Me.Panel36)
        Me.PnlOutrosV2.Controls.Add(Me.Panel33)
        Me.PnlOutrosV2.Controls.Add(Me.Panel31)
        Me.PnlOutrosV2.Controls.Add(Me.Panel29)
        Me.PnlOutrosV2.Controls.Add(Me.Panel27)
        Me.PnlOutrosV2.Controls.Add(Me.Panel25)
        Me.PnlOutrosV2.Controls.Add(Me.Panel23)
        Me.PnlOutrosV2.Controls.Add(Me.Panel21)
        Me.PnlOutrosV2.Controls.Add(Me.Panel19)
        Me.PnlOutrosV2.Controls.Add(Me.Panel17)
        Me.PnlOutrosV2.Controls.Add(Me.Panel15)
        Me.PnlOutrosV2.Controls.Add(Me.Panel13)
        Me.PnlOutrosV2.Controls.Add(Me.Panel12)
        Me.PnlOutrosV2.Controls.Add(Me.Button1)
        Me.PnlOutrosV2.Location = New System.Drawing.Point(0, 0)
        Me.PnlOutrosV2.Name = "PnlOutrosV2"
        Me.PnlOutrosV2.Size = New System.Drawing.Size(453, 708)
        Me.PnlOutrosV2.TabIndex = 61
        Me.PnlOutrosV2.Visible = False
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel37.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel37.Location = New System.Drawing.Point(0, 664)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(453, 51)
        Me.Panel37.TabIndex = 90
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel36.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel36.Location = New System.Drawing.Point(0, 613)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(453, 51)
        Me.Panel36.TabIndex = 89
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel33.Controls.Add(Me.Panel34)
        Me.Panel33.Controls.Add(Me.PBIngredientes)
        Me.Panel33.Controls.Add(Me.LblIngredientes)
        Me.Panel33.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel33.Location = New System.Drawing.Point(0, 562)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(453, 51)
        Me.Panel33.TabIndex = 88
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.Black
        Me.Panel34.Location = New System.Drawing.Point(217, 0)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(1, 55)
        Me.Panel34.TabIndex = 122
        '
        'PBIngredientes
        '
        Me.PBIngredientes.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.PBIngredientes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBIngredientes.Image = My.Resources.Resources.ingredientes_menu_color
        Me.PBIngredientes.Location = New System.Drawing.Point(26, 5)
        Me.PBIngredientes.Name = "PBIngredientes"
        Me.PBIngredientes.Size = New System.Drawing.Size(41, 41)
        Me.PBIngredientes.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBIngredientes.TabIndex = 88
        Me.PBIngredientes.TabStop = False
        '
        'LblIngredientes
        '
        Me.LblIngredientes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblIngredientes.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.LblIngredientes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblIngredientes.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIngredientes.ForeColor = System.Drawing.Color.White
        Me.LblIngredientes.Location = New System.Drawing.Point(77, 13)
        Me.LblIngredientes.Name = "LblIngredientes"
        Me.LblIngredientes.Size = New System.Drawing.Size(134, 24)
        Me.LblIngredientes.TabIndex = 23
        Me.LblIngredientes.Text = "Ingredientes"
        Me.LblIngredientes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel31.Controls.Add(Me.Panel32)
        Me.Panel31.Controls.Add(Me.PBIsencoes)
        Me.Panel31.Controls.Add(Me.LblIsencoes)
        Me.Panel31.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel31.Location = New System.Drawing.Point(0, 511)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(453, 51)
        Me.Panel31.TabIndex = 87
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.Black
        Me.Panel32.Location = New System.Drawing.Point(217, 0)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(1, 55)
        Me.Panel32.TabIndex = 122
        '
        'PBIsencoes
        '
        Me.PBIsencoes.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.PBIsencoes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBIsencoes.Image = My.Resources.Resources.isencoes_menu_branco
        Me.PBIsencoes.Location = New System.Drawing.Point(26, 5)
        Me.PBIsencoes.Name = "PBIsencoes"
        Me.PBIsencoes.Size = New System.Drawing.Size(41, 41)
        Me.PBIsencoes.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBIsencoes.TabIndex = 88
        Me.PBIsencoes.TabStop = False
        '
        'LblIsencoes
        '
        Me.LblIsencoes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblIsencoes.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.LblIsencoes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblIsencoes.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIsencoes.ForeColor = System.Drawing.Color.White
        Me.LblIsencoes.Location = New System.Drawing.Point(77, 13)
        Me.LblIsencoes.Name = "LblIsencoes"
        Me.LblIsencoes.Size = New System.Drawing.Size(134, 24)
        Me.LblIsencoes.TabIndex = 23
        Me.LblIsencoes.Text = "Isenções"
        Me.LblIsencoes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel29.Controls.Add(Me.Panel30)
        Me.Panel29.Controls.Add(Me.PBCBarras)
        Me.Panel29.Controls.Add(Me.LblCBarras)
        Me.Panel29.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel29.Location = New System.Drawing.Point(0, 460)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(453, 51)
        Me.Panel29.TabIndex = 86
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.Black
        Me.Panel30.Location = New System.Drawing.Point(217, 0)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(1, 55)
        Me.Panel30.TabIndex = 122
        '
        'PBCBarras
        '
        Me.PBCBarras.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.PBCBarras.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBCBarras.Image = My.Resources.Resources.codigo_barras_menu_branco
        Me.PBCBarras.Location = New System.Drawing.Point(26, 5)
        Me.PBCBarras.Name = "PBCBarras"
        Me.PBCBarras.Size = New System.Drawing.Size(41, 41)
        Me.PBCBarras.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBCBarras.TabIndex = 88
        Me.PBCBarras.TabStop = False
        '
        'LblCBarras
        '
        Me.LblCBarras.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblCBarras.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.LblCBarras.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblCBarras.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCBarras.ForeColor = System.Drawing.Color.White
        Me.LblCBarras.Location = New System.Drawing.Point(77, 13)
        Me.LblCBarras.Name = "LblCBarras"
        Me.LblCBarras.Size = New System.Drawing.Size(134, 24)
        Me.LblCBarras.TabIndex = 23
        Me.LblCBarras.Text = "Códigos de Barras"
        Me.LblCBarras.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel27.Controls.Add(Me.PBUtilizadores)
        Me.Panel27.Controls.Add(Me.LblUtilizadores)
        Me.Panel27.Controls.Add(Me.Panel28)
        Me.Panel27.Controls.Add(Me.PBEspeciais)
        Me.Panel27.Controls.Add(Me.LblEspeciais)
        Me.Panel27.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel27.Location = New System.Drawing.Point(0, 409)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(453, 51)
        Me.Panel27.TabIndex = 85
        '
        'PBUtilizadores
        '
        Me.PBUtilizadores.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.PBUtilizadores.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBUtilizadores.Image = My.Resources.Resources.utilizadores_menu_branco_50x50
        Me.PBUtilizadores.Location = New System.Drawing.Point(251, 5)
        Me.PBUtilizadores.Name = "PBUtilizadores"
        Me.PBUtilizadores.Size = New System.Drawing.Size(41, 41)
        Me.PBUtilizadores.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBUtilizadores.TabIndex = 126
        Me.PBUtilizadores.TabStop = False
        '
        'LblUtilizadores
        '
        Me.LblUtilizadores.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblUtilizadores.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.LblUtilizadores.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblUtilizadores.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUtilizadores.ForeColor = System.Drawing.Color.White
        Me.LblUtilizadores.Location = New System.Drawing.Point(298, 13)
        Me.LblUtilizadores.Name = "LblUtilizadores"
        Me.LblUtilizadores.Size = New System.Drawing.Size(134, 24)
        Me.LblUtilizadores.TabIndex = 125
        Me.LblUtilizadores.Text = "Utilizadores"
        Me.LblUtilizadores.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.Black
        Me.Panel28.Location = New System.Drawing.Point(217, 0)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(1, 55)
        Me.Panel28.TabIndex = 122
        '
        'PBEspeciais
        '
        Me.PBEspeciais.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.PBEspeciais.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBEspeciais.Image = My.Resources.Resources.especiais_menu_branco
        Me.PBEspeciais.Location = New System.Drawing.Point(26, 5)
        Me.PBEspeciais.Name = "PBEspeciais"
        Me.PBEspeciais.Size = New System.Drawing.Size(41, 41)
        Me.PBEspeciais.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBEspeciais.TabIndex = 88
        Me.PBEspeciais.TabStop = False
        '
        'LblEspeciais
        '
        Me.LblEspeciais.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblEspeciais.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.LblEspeciais.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblEspeciais.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEspeciais.ForeColor = System.Drawing.Color.White
        Me.LblEspeciais.Location = New System.Drawing.Point(77, 13)
        Me.LblEspeciais.Name = "LblEspeciais"
        Me.LblEspeciais.Size = New System.Drawing.Size(134, 24)
        Me.LblEspeciais.TabIndex = 23
        Me.LblEspeciais.Text = "Especiais"
        Me.LblEspeciais.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel25.Controls.Add(Me.PBOperadores)
        Me.Panel25.Controls.Add(Me.LblOperadores)
        Me.Panel25.Controls.Add(Me.Panel26)
        Me.Panel25.Controls.Add(Me.PBClientes)
        Me.Panel25.Controls.Add(Me.LblClientes)
        Me.Panel25.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel25.Location = New System.Drawing.Point(0, 358)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(453, 51)
        Me.Panel25.TabIndex = 84
        '
        'PBOperadores
        '
        Me.PBOperadores.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.PBOperadores.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBOperadores.Image = My.Resources.Resources.operadores_menu_branco
        Me.PBOperadores.Location = New System.Drawing.Point(251, 5)
        Me.PBOperadores.Name = "PBOperadores"
        Me.PBOperadores.Size = New System.Drawing.Size(41, 41)
        Me.PBOperadores.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBOperadores.TabIndex = 124
        Me.PBOperadores.TabStop = False
        '
        'LblOperadores
        '
        Me.LblOperadores.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblOperadores.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.LblOperadores.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblOperadores.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblOperadores.ForeColor = System.Drawing.Color.White
        Me.LblOperadores.Location = New System.Drawing.Point(298, 13)
        Me.LblOperadores.Name = "LblOperadores"
        Me.LblOperadores.Size = New System.Drawing.Size(134, 24)
        Me.LblOperadores.TabIndex = 123
        Me.LblOperadores.Text = "Operadores"
        Me.LblOperadores.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.Black
        Me.Panel26.Location = New System.Drawing.Point(217, 0)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(1, 55)
        Me.Panel26.TabIndex = 122
        '
        'PBClientes
        '
        Me.PBClientes.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.PBClientes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBClientes.Image = My.Resources.Resources.clientes_menu_branco
        Me.PBClientes.Location = New System.Drawing.Point(26, 5)
        Me.PBClientes.Name = "PBClientes"
        Me.PBClientes.Size = New System.Drawing.Size(41, 41)
        Me.PBClientes.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBClientes.TabIndex = 88
        Me.PBClientes.TabStop = False
        '
        'LblClientes
        '
        Me.LblClientes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblClientes.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.LblClientes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblClientes.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblClientes.ForeColor = System.Drawing.Color.White
        Me.LblClientes.Location = New System.Drawing.Point(77, 13)
        Me.LblClientes.Name = "LblClientes"
        Me.LblClientes.Size = New System.Drawing.Size(134, 24)
        Me.LblClientes.TabIndex = 23
        Me.LblClientes.Text = "Clientes"
        Me.LblClientes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel23.Controls.Add(Me.PBNutrientes)
        Me.Panel23.Controls.Add(Me.LblNutrientes)
        Me.Panel23.Controls.Add(Me.Panel24)
        Me.Panel23.Controls.Add(Me.PBFornecedores)
        Me.Panel23.Controls.Add(Me.LblFornecedores)
        Me.Panel23.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel23.Location = New System.Drawing.Point(0, 307)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(453, 51)
        Me.Panel23.TabIndex = 83
        '
        'PBNutrientes
        '
        Me.PBNutrientes.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.PBNutrientes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBNutrientes.Image = My.Resources.Resources.nutrientes_menu_branco
        Me.PBNutrientes.Location = New System.Drawing.Point(251, 5)
        Me.PBNutrientes.Name = "PBNutrientes"
        Me.PBNutrientes.Size = New System.Drawing.Size(41, 41)
        Me.PBNutrientes.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBNutrientes.TabIndex = 124
        Me.PBNutrientes.TabStop = False
        '
        'LblNutrientes
        '
        Me.LblNutrientes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblNutrientes.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.LblNutrientes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblNutrientes.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNutrientes.ForeColor = System.Drawing.Color.White
        Me.LblNutrientes.Location = New System.Drawing.Point(298, 13)
        Me.LblNutrientes.Name = "LblNutrientes"
        Me.LblNutrientes.Size = New System.Drawing.Size(134, 24)
        Me.LblNutrientes.TabIndex = 123
        Me.LblNutrientes.Text = "Nutrientes"
        Me.LblNutrientes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Black
        Me.Panel24.Location = New System.Drawing.Point(217, 0)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(1, 55)
        Me.Panel24.TabIndex = 122
        '
        'PBFornecedores
        '
        Me.PBFornecedores.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.PBFornecedores.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBFornecedores.Image = My.Resources.Resources.fornecedores_menu_branco
        Me.PBFornecedores.Location = New System.Drawing.Point(26, 5)
        Me.PBFornecedores.Name = "PBFornecedores"
        Me.PBFornecedores.Size = New System.Drawing.Size(41, 41)
        Me.PBFornecedores.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBFornecedores.TabIndex = 88
        Me.PBFornecedores.TabStop = False
        '
        'LblFornecedores
        '
        Me.LblFornecedores.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblFornecedores.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.LblFornecedores.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblFornecedores.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFornecedores.ForeColor = System.Drawing.Color.White
        Me.LblFornecedores.Location = New System.Drawing.Point(77, 13)
        Me.LblFornecedores.Name = "LblFornecedores"
        Me.LblFornecedores.Size = New System.Drawing.Size(134, 24)
        Me.LblFornecedores.TabIndex = 23
        Me.LblFornecedores.Text = "Fornecedores"
        Me.LblFornecedores.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel21.Controls.Add(Me.PBCartoes)
        Me.Panel21.Controls.Add(Me.LblCartoes)
        Me.Panel21.Controls.Add(Me.Panel22)
        Me.Panel21.Controls.Add(Me.PBDocumentos)
        Me.Panel21.Controls.Add(Me.LblDocumentos)
        Me.Panel21.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel21.Location = New System.Drawing.Point(0, 256)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(453, 51)
        Me.Panel21.TabIndex = 82
        '
        'PBCartoes
        '
        Me.PBCartoes.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.PBCartoes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBCartoes.Image = My.Resources.Resources.cartoes_menu_branco
        Me.PBCartoes.Location = New System.Drawing.Point(251, 5)
        Me.PBCartoes.Name = "PBCartoes"
        Me.PBCartoes.Size = New System.Drawing.Size(41, 41)
        Me.PBCartoes.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBCartoes.TabIndex = 124
        Me.PBCartoes.TabStop = False
        '
        'LblCartoes
        '
        Me.LblCartoes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblCartoes.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.LblCartoes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblCartoes.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCartoes.ForeColor = System.Drawing.Color.White
        Me.LblCartoes.Location = New System.Drawing.Point(298, 13)
        Me.LblCartoes.Name = "LblCartoes"
        Me.LblCartoes.Size = New System.Drawing.Size(134, 24)
        Me.LblCartoes.TabIndex = 123
        Me.LblCartoes.Text = "Cartões"
        Me.LblCartoes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Black
        Me.Panel22.Location = New System.Drawing.Point(217, 0)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(1, 55)
        Me.Panel22.TabIndex = 122
        '
        'PBDocumentos
        '
        Me.PBDocumentos.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.PBDocumentos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDocumentos.Image = My.Resources.Resources.documentos_menu_branco_50x50
        Me.PBDocumentos.Location = New System.Drawing.Point(26, 5)
        Me.PBDocumentos.Name = "PBDocumentos"
        Me.PBDocumentos.Size = New System.Drawing.Size(41, 41)
        Me.PBDocumentos.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDocumentos.TabIndex = 88
        Me.PBDocumentos.TabStop = False
        '
        'LblDocumentos
        '
        Me.LblDocumentos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblDocumentos.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.LblDocumentos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblDocumentos.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDocumentos.ForeColor = System.Drawing.Color.White
        Me.LblDocumentos.Location = New System.Drawing.Point(77, 13)
        Me.LblDocumentos.Name = "LblDocumentos"
        Me.LblDocumentos.Size = New System.Drawing.Size(134, 24)
        Me.LblDocumentos.TabIndex = 23
        Me.LblDocumentos.Text = "Documentos"
        Me.LblDocumentos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel19.Controls.Add(Me.PBPromocoes)
        Me.Panel19.Controls.Add(Me.LblPromocoes)
        Me.Panel19.Controls.Add(Me.Panel20)
        Me.Panel19.Controls.Add(Me.PBPrecos)
        Me.Panel19.Controls.Add(Me.LblPrecos)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel19.Location = New System.Drawing.Point(0, 205)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(453, 51)
        Me.Panel19.TabIndex = 81
        '
        'PBPromocoes
        '
        Me.PBPromocoes.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.PBPromocoes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBPromocoes.Image = My.Resources.Resources.promocoes_menu_branco
        Me.PBPromocoes.Location = New System.Drawing.Point(251, 5)
        Me.PBPromocoes.Name = "PBPromocoes"
        Me.PBPromocoes.Size = New System.Drawing.Size(41, 41)
        Me.PBPromocoes.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBPromocoes.TabIndex = 124
        Me.PBPromocoes.TabStop = False
        '
        'LblPromocoes
        '
        Me.LblPromocoes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblPromocoes.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.LblPromocoes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblPromocoes.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPromocoes.ForeColor = System.Drawing.Color.White
        Me.LblPromocoes.Location = New System.Drawing.Point(298, 13)
        Me.LblPromocoes.Name = "LblPromocoes"
        Me.LblPromocoes.Size = New System.Drawing.Size(134, 24)
        Me.LblPromocoes.TabIndex = 123
        Me.LblPromocoes.Text = "Promoções"
        Me.LblPromocoes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Black
        Me.Panel20.Location = New System.Drawing.Point(217, 0)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(1, 55)
        Me.Panel20.TabIndex = 122
        '
        'PBPrecos
        '
        Me.PBPrecos.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.PBPrecos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBPrecos.Image = My.Resources.Resources.precos_menu_branco
        Me.PBPrecos.Location = New System.Drawing.Point(26, 5)
        Me.PBPrecos.Name = "PBPrecos"
        Me.PBPrecos.Size = New System.Drawing.Size(41, 41)
        Me.PBPrecos.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBPrecos.TabIndex = 88
        Me.PBPrecos.TabStop = False
        '
        'LblPrecos
        '
        Me.LblPrecos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblPrecos.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.LblPrecos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblPrecos.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPrecos.ForeColor = System.Drawing.Color.White
        Me.LblPrecos.Location = New System.Drawing.Point(77, 13)
        Me.LblPrecos.Name = "LblPrecos"
        Me.LblPrecos.Size = New System.Drawing.Size(134, 24)
        Me.LblPrecos.TabIndex = 23
        Me.LblPrecos.Text = "Preços"
        Me.LblPrecos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel17.Controls.Add(Me.PBModoPagamento)
        Me.Panel17.Controls.Add(Me.LblModoPagamento)
        Me.Panel17.Controls.Add(Me.Panel18)
        Me.Panel17.Controls.Add(Me.PBMapas)
        Me.Panel17.Controls.Add(Me.LblMapas)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel17.Location = New System.Drawing.Point(0, 154)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(453, 51)
        Me.Panel17.TabIndex = 80
        '
        'PBModoPagamento
        '
        Me.PBModoPagamento.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.PBModoPagamento.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBModoPagamento.Image = My.Resources.Resources.pagamentos_menu_branco
        Me.PBModoPagamento.Location = New System.Drawing.Point(251, 5)
        Me.PBModoPagamento.Name = "PBModoPagamento"
        Me.PBModoPagamento.Size = New System.Drawing.Size(41, 41)
        Me.PBModoPagamento.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBModoPagamento.TabIndex = 124
        Me.PBModoPagamento.TabStop = False
        '
        'LblModoPagamento
        '
        Me.LblModoPagamento.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblModoPagamento.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.LblModoPagamento.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblModoPagamento.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblModoPagamento.ForeColor = System.Drawing.Color.White
        Me.LblModoPagamento.Location = New System.Drawing.Point(298, 13)
        Me.LblModoPagamento.Name = "LblModoPagamento"
        Me.LblModoPagamento.Size = New System.Drawing.Size(134, 24)
        Me.LblModoPagamento.TabIndex = 123
        Me.LblModoPagamento.Text = "Modo de Pagamento"
        Me.LblModoPagamento.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Black
        Me.Panel18.Location = New System.Drawing.Point(217, 0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(1, 55)
        Me.Panel18.TabIndex = 122
        '
        'PBMapas
        '
        Me.PBMapas.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.PBMapas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMapas.Image = My.Resources.Resources.mapas_menu_branco
        Me.PBMapas.Location = New System.Drawing.Point(26, 5)
        Me.PBMapas.Name = "PBMapas"
        Me.PBMapas.Size = New System.Drawing.Size(41, 41)
        Me.PBMapas.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMapas.TabIndex = 88
        Me.PBMapas.TabStop = False
        '
        'LblMapas
        '
        Me.LblMapas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblMapas.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.LblMapas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblMapas.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMapas.ForeColor = System.Drawing.Color.White
        Me.LblMapas.Location = New System.Drawing.Point(77, 13)
        Me.LblMapas.Name = "LblMapas"
        Me.LblMapas.Size = New System.Drawing.Size(134, 24)
        Me.LblMapas.TabIndex = 23
        Me.LblMapas.Text = "Mapas"
        Me.LblMapas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel15.Controls.Add(Me.PBVendedores)
        Me.Panel15.Controls.Add(Me.LblVendedores)
        Me.Panel15.Controls.Add(Me.Panel16)
        Me.Panel15.Controls.Add(Me.PBTarefas)
        Me.Panel15.Controls.Add(Me.LblTarefas)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel15.Location = New System.Drawing.Point(0, 103)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(453, 51)
        Me.Panel15.TabIndex = 79
        '
        'PBVendedores
        '
        Me.PBVendedores.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.PBVendedores.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBVendedores.Image = My.Resources.Resources.vendedores_menu_branco
        Me.PBVendedores.Location = New System.Drawing.Point(251, 5)
        Me.PBVendedores.Name = "PBVendedores"
        Me.PBVendedores.Size = New System.Drawing.Size(41, 41)
        Me.PBVendedores.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBVendedores.TabIndex = 124
        Me.PBVendedores.TabStop = False
        '
        'LblVendedores
        '
        Me.LblVendedores.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblVendedores.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.LblVendedores.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblVendedores.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVendedores.ForeColor = System.Drawing.Color.White
        Me.LblVendedores.Location = New System.Drawing.Point(298, 13)
        Me.LblVendedores.Name = "LblVendedores"
        Me.LblVendedores.Size = New System.Drawing.Size(134, 24)
        Me.LblVendedores.TabIndex = 123
        Me.LblVendedores.Text = "Vendedores"
        Me.LblVendedores.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Black
        Me.Panel16.Location = New System.Drawing.Point(217, 0)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(1, 55)
        Me.Panel16.TabIndex = 122
        '
        'PBTarefas
        '
        Me.PBTarefas.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.PBTarefas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBTarefas.Image = My.Resources.Resources.tarefas_menu_branco
        Me.PBTarefas.Location = New System.Drawing.Point(26, 5)
        Me.PBTarefas.Name = "PBTarefas"
        Me.PBTarefas.Size = New System.Drawing.Size(41, 41)
        Me.PBTarefas.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBTarefas.TabIndex = 88
        Me.PBTarefas.TabStop = False
        '
        'LblTarefas
        '
        Me.LblTarefas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblTarefas.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.LblTarefas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblTarefas.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTarefas.ForeColor = System.Drawing.Color.White
        Me.LblTarefas.Location = New System.Drawing.Point(77, 13)
        Me.LblTarefas.Name = "LblTarefas"
        Me.LblTarefas.Size = New System.Drawing.Size(134, 24)
        Me.LblTarefas.TabIndex = 23
        Me.LblTarefas.Text = "Tarefas"
        Me.LblTarefas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel13.Controls.Add(Me.PBStocks)
        Me.Panel13.Controls.Add(Me.LblStocks)
        Me.Panel13.Controls.Add(Me.Panel14)
        Me.Panel13.Controls.Add(Me.PBATalhos)
        Me.Panel13.Controls.Add(Me.LblAtalhosOcultos)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel13.Location = New System.Drawing.Point(0, 52)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(453, 51)
        Me.Panel13.TabIndex = 78
        '
        'PBStocks
        '
        Me.PBStocks.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.PBStocks.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBStocks.Image = My.Resources.Resources.stocks_menu_branco
        Me.PBStocks.Location = New System.Drawing.Point(251, 5)
        Me.PBStocks.Name = "PBStocks"
        Me.PBStocks.Size = New System.Drawing.Size(41, 41)
        Me.PBStocks.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBStocks.TabIndex = 124
        Me.PBStocks.TabStop = False
        '
        'LblStocks
        '
        Me.LblStocks.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblStocks.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.LblStocks.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblStocks.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblStocks.ForeColor = System.Drawing.Color.White
        Me.LblStocks.Location = New System.Drawing.Point(298, 13)
        Me.LblStocks.Name = "LblStocks"
        Me.LblStocks.Size = New System.Drawing.Size(134, 24)
        Me.LblStocks.TabIndex = 123
        Me.LblStocks.Text = "Stocks"
        Me.LblStocks.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Black
        Me.Panel14.Location = New System.Drawing.Point(217, 0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(1, 55)
        Me.Panel14.TabIndex = 122
        '
        'PBATalhos
        '
        Me.PBATalhos.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.PBATalhos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBATalhos.Image = My.Resources.Resources.atalhos_menu_branco
        Me.PBATalhos.Location = New System.Drawing.Point(26, 5)
        Me.PBATalhos.Name = "PBATalhos"
        Me.PBATalhos.Size = New System.Drawing.Size(41, 41)
        Me.PBATalhos.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBATalhos.TabIndex = 88
        Me.PBATalhos.TabStop = False
        '
        'LblAtalhosOcultos
        '
        Me.LblAtalhosOcultos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblAtalhosOcultos.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.LblAtalhosOcultos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblAtalhosOcultos.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAtalhosOcultos.ForeColor = System.Drawing.Color.White
        Me.LblAtalhosOcultos.Location = New System.Drawing.Point(77, 13)
        Me.LblAtalhosOcultos.Name = "LblAtalhosOcultos"
        Me.LblAtalhosOcultos.Size = New System.Drawing.Size(134, 24)
        Me.LblAtalhosOcultos.TabIndex = 23
        Me.LblAtalhosOcultos.Text = "Atalhos/Ocultos"
        Me.LblAtalhosOcultos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel12.Controls.Add(Me.LblMenu)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel12.Location = New System.Drawing.Point(0, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(453, 52)
        Me.Panel12.TabIndex = 77
        '
        'LblMenu
        '
        Me.LblMenu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.LblMenu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblMenu.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMenu.ForeColor = System.Drawing.Color.White
        Me.LblMenu.Location = New System.Drawing.Point(24, 14)
        Me.LblMenu.Name = "LblMenu"
        Me.LblMenu.Size = New System.Drawing.Size(79, 24)
        Me.LblMenu.TabIndex = 23
        Me.LblMenu.Text = "MENU"
        Me.LblMenu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(0, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(453, 708)
        Me.Button1.TabIndex = 76
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'PnlImportacaoArtigosV2
        '
        Me.PnlImportacaoArtigosV2.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PnlImportacaoArtigosV2.Controls.Add(Me.BtnImportacaoArtigosV2)
        Me.PnlImportacaoArtigosV2.Location = New System.Drawing.Point(-1, 308)
        Me.PnlImportacaoArtigosV2.Name = "PnlImportacaoArtigosV2"
        Me.PnlImportacaoArtigosV2.Size = New System.Drawing.Size(165, 50)
        Me.PnlImportacaoArtigosV2.TabIndex = 60
        Me.PnlImportacaoArtigosV2.Visible = False
        '
        'BtnImportacaoArtigosV2
        '
        Me.BtnImportacaoArtigosV2.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.BtnImportacaoArtigosV2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnImportacaoArtigosV2.FlatAppearance.BorderSize = 0
        Me.BtnImportacaoArtigosV2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnImportacaoArtigosV2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnImportacaoArtigosV2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.BtnImportacaoArtigosV2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnImportacaoArtigosV2.Location = New System.Drawing.Point(0, 0)
        Me.BtnImportacaoArtigosV2.Name = "BtnImportacaoArtigosV2"
        Me.BtnImportacaoArtigosV2.Size = New System.Drawing.Size(165, 50)
        Me.BtnImportacaoArtigosV2.TabIndex = 76
        Me.BtnImportacaoArtigosV2.Text = "Importar"
        Me.BtnImportacaoArtigosV2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnImportacaoArtigosV2.UseVisualStyleBackColor = False
        '
        'PnlVisualizacaoV2
        '
        Me.PnlVisualizacaoV2.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PnlVisualizacaoV2.Controls.Add(Me.BtnVisualizacaoV2)
        Me.PnlVisualizacaoV2.Location = New System.Drawing.Point(-1, 257)
        Me.PnlVisualizacaoV2.Name = "PnlVisualizacaoV2"
        Me.PnlVisualizacaoV2.Size = New System.Drawing.Size(165, 50)
        Me.PnlVisualizacaoV2.TabIndex = 59
        Me.PnlVisualizacaoV2.Visible = False
        '
        'BtnVisualizacaoV2
        '
        Me.BtnVisualizacaoV2.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.BtnVisualizacaoV2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnVisualizacaoV2.FlatAppearance.BorderSize = 0
        Me.BtnVisualizacaoV2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnVisualizacaoV2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVisualizacaoV2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.BtnVisualizacaoV2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnVisualizacaoV2.Location = New System.Drawing.Point(0, 0)
        Me.BtnVisualizacaoV2.Name = "BtnVisualizacaoV2"
        Me.BtnVisualizacaoV2.Size = New System.Drawing.Size(165, 50)
        Me.BtnVisualizacaoV2.TabIndex = 76
        Me.BtnVisualizacaoV2.Text = "Visualização"
        Me.BtnVisualizacaoV2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnVisualizacaoV2.UseVisualStyleBackColor = False
        '
        'PnlDepartamentosV2
        '
        Me.PnlDepartamentosV2.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.PnlDepartamentosV2.Controls.Add(Me.BtnDepartamentosV2)
        Me.PnlDepartamentosV2.Location = New System.Drawing.Point(545, 359)
        Me.PnlDepartamentosV2.Name = "PnlDepartamentosV2"
        Me.PnlDepartamentosV2.Size = New System.Drawing.Size(165, 50)
        Me.PnlDepartamentosV2.TabIndex = 58
        Me.PnlDepartamentosV2.Visible = False
        '
        'BtnDepartamentosV2
        '
        Me.BtnDepartamentosV2.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.BtnDepartamentosV2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnDepartamentosV2.FlatAppearance.BorderSize = 0
        Me.BtnDepartamentosV2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDepartamentosV2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDepartamentosV2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.BtnDepartamentosV2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnDepartamentosV2.Location = New System.Drawing.Point(0, 0)
        Me.BtnDepartamentosV2.Name = "BtnDepartamentosV2"
        Me.BtnDepartamentosV2.Size = New System.Drawing.Size(165, 50)
        Me.BtnDepartamentosV2.TabIndex = 76
        Me.BtnDepartamentosV2.Text = "Departamentos"
        Me.BtnDepartamentosV2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnDepartamentosV2.UseVisualStyleBackColor = False
        '
        'PnlLojasV2
        '
        Me.PnlLojasV2.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.PnlLojasV2.Controls.Add(Me.BtnLojasV2)
        Me.PnlLojasV2.Location = New System.Drawing.Point(545, 303)
        Me.PnlLojasV2.Name = "PnlLojasV2"
        Me.PnlLojasV2.Size = New System.Drawing.Size(165, 50)
        Me.PnlLojasV2.TabIndex = 57
        Me.PnlLojasV2.Visible = False
        '
        'BtnLojasV2
        '
        Me.BtnLojasV2.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.BtnLojasV2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnLojasV2.FlatAppearance.BorderSize = 0
        Me.BtnLojasV2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLojasV2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLojasV2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.BtnLojasV2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnLojasV2.Location = New System.Drawing.Point(0, 0)
        Me.BtnLojasV2.Name = "BtnLojasV2"
        Me.BtnLojasV2.Size = New System.Drawing.Size(165, 50)
        Me.BtnLojasV2.TabIndex = 76
        Me.BtnLojasV2.Text = "Lojas"
        Me.BtnLojasV2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnLojasV2.UseVisualStyleBackColor = False
        '
        'PnlUtilizadoresV2
        '
        Me.PnlUtilizadoresV2.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.PnlUtilizadoresV2.Controls.Add(Me.BtnUtilizadoresV2)
        Me.PnlUtilizadoresV2.Location = New System.Drawing.Point(545, 247)
        Me.PnlUtilizadoresV2.Name = "PnlUtilizadoresV2"
        Me.PnlUtilizadoresV2.Size = New System.Drawing.Size(165, 50)
        Me.PnlUtilizadoresV2.TabIndex = 56
        Me.PnlUtilizadoresV2.Visible = False
        '
        'BtnUtilizadoresV2
        '
        Me.BtnUtilizadoresV2.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.BtnUtilizadoresV2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnUtilizadoresV2.FlatAppearance.BorderSize = 0
        Me.BtnUtilizadoresV2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnUtilizadoresV2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUtilizadoresV2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.BtnUtilizadoresV2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnUtilizadoresV2.Location = New System.Drawing.Point(0, 0)
        Me.BtnUtilizadoresV2.Name = "BtnUtilizadoresV2"
        Me.BtnUtilizadoresV2.Size = New System.Drawing.Size(165, 50)
        Me.BtnUtilizadoresV2.TabIndex = 76
        Me.BtnUtilizadoresV2.Text = "Utilizadores"
        Me.BtnUtilizadoresV2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnUtilizadoresV2.UseVisualStyleBackColor = False
        '
        'PnlTaxasV2
        '
        Me.PnlTaxasV2.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PnlTaxasV2.Controls.Add(Me.BtnTaxasV2)
        Me.PnlTaxasV2.Location = New System.Drawing.Point(-2, 206)
        Me.PnlTaxasV2.Name = "PnlTaxasV2"
        Me.PnlTaxasV2.Size = New System.Drawing.Size(165, 50)
        Me.PnlTaxasV2.TabIndex = 55
        Me.PnlTaxasV2.Visible = False
        '
        'BtnTaxasV2
        '
        Me.BtnTaxasV2.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.BtnTaxasV2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnTaxasV2.FlatAppearance.BorderSize = 0
        Me.BtnTaxasV2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnTaxasV2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnTaxasV2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.BtnTaxasV2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnTaxasV2.Location = New System.Drawing.Point(0, 0)
        Me.BtnTaxasV2.Name = "BtnTaxasV2"
        Me.BtnTaxasV2.Size = New System.Drawing.Size(165, 50)
        Me.BtnTaxasV2.TabIndex = 76
        Me.BtnTaxasV2.Text = "Taxas"
        Me.BtnTaxasV2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnTaxasV2.UseVisualStyleBackColor = False
        '
        'PnlUnidadesV2
        '
        Me.PnlUnidadesV2.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.PnlUnidadesV2.Controls.Add(Me.BtnUnidadesV2)
        Me.PnlUnidadesV2.Location = New System.Drawing.Point(-2, 155)
        Me.PnlUnidadesV2.Name = "PnlUnidadesV2"
        Me.PnlUnidadesV2.Size = New System.Drawing.Size(165, 50)
        Me.PnlUnidadesV2.TabIndex = 54
        Me.PnlUnidadesV2.Visible = False
        '
        'BtnUnidadesV2
        '
        Me.BtnUnidadesV2.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.BtnUnidadesV2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnUnidadesV2.FlatAppearance.BorderSize = 0
        Me.BtnUnidadesV2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnUnidadesV2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUnidadesV2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.BtnUnidadesV2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnUnidadesV2.Location = New System.Drawing.Point(0, 0)
        Me.BtnUnidadesV2.Name = "BtnUnidadesV2"
        Me.BtnUnidadesV2.Size = New System.Drawing.Size(165, 50)
        Me.BtnUnidadesV2.TabIndex = 76
        Me.BtnUnidadesV2.Text = "Unidades"
        Me.BtnUnidadesV2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnUnidadesV2.UseVisualStyleBackColor = False
        '
        'PnlArtigosV2
        '
        Me.PnlArtigosV2.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.PnlArtigosV2.Controls.Add(Me.BtnArtigosV2)
        Me.PnlArtigosV2.Location = New System.Drawing.Point(-2, 53)
        Me.PnlArtigosV2.Name = "PnlArtigosV2"
        Me.PnlArtigosV2.Size = New System.Drawing.Size(165, 50)
        Me.PnlArtigosV2.TabIndex = 53
        Me.PnlArtigosV2.Visible = False
        '
        'BtnArtigosV2
        '
        Me.BtnArtigosV2.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.BtnArtigosV2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnArtigosV2.FlatAppearance.BorderSize = 0
        Me.BtnArtigosV2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnArtigosV2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnArtigosV2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.BtnArtigosV2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnArtigosV2.Location = New System.Drawing.Point(0, 0)
        Me.BtnArtigosV2.Name = "BtnArtigosV2"
        Me.BtnArtigosV2.Size = New System.Drawing.Size(165, 50)
        Me.BtnArtigosV2.TabIndex = 76
        Me.BtnArtigosV2.Text = "Artigos"
        Me.BtnArtigosV2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnArtigosV2.UseVisualStyleBackColor = False
        '
        'PnlFamiliasV2
        '
        Me.PnlFamiliasV2.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.PnlFamiliasV2.Controls.Add(Me.BtnFamiliasV2)
        Me.PnlFamiliasV2.Location = New System.Drawing.Point(-2, 104)
        Me.PnlFamiliasV2.Name = "PnlFamiliasV2"
        Me.PnlFamiliasV2.Size = New System.Drawing.Size(165, 50)
        Me.PnlFamiliasV2.TabIndex = 52
        Me.PnlFamiliasV2.Visible = False
        '
        'BtnFamiliasV2
        '
        Me.BtnFamiliasV2.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.BtnFamiliasV2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnFamiliasV2.FlatAppearance.BorderSize = 0
        Me.BtnFamiliasV2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnFamiliasV2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFamiliasV2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.BtnFamiliasV2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnFamiliasV2.Location = New System.Drawing.Point(0, 0)
        Me.BtnFamiliasV2.Name = "BtnFamiliasV2"
        Me.BtnFamiliasV2.Size = New System.Drawing.Size(165, 50)
        Me.BtnFamiliasV2.TabIndex = 76
        Me.BtnFamiliasV2.Text = "Famílias"
        Me.BtnFamiliasV2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnFamiliasV2.UseVisualStyleBackColor = False
        '
        'IconSystemTray
        '
        Me.IconSystemTray.Icon = CType(resources.GetObject("IconSystemTray.Icon"), System.Drawing.Icon)
        Me.IconSystemTray.Text = "CYRELIN"
        Me.IconSystemTray.Visible = True
        '
        'pnlLicenca
        '
        Me.pnlLicenca.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.pnlLicenca.Controls.Add(Me.LblSair)
        Me.pnlLicenca.Controls.Add(Me.PBTerminarSessao)
        Me.pnlLicenca.Controls.Add(Me.Panel10)
        Me.pnlLicenca.Controls.Add(Me.Panel8)
        Me.pnlLicenca.Controls.Add(Me.Panel1)
        Me.pnlLicenca.Controls.Add(Me.LblData)
        Me.pnlLicenca.Controls.Add(Me.PBRelogio)
        Me.pnlLicenca.Controls.Add(Me.lblRelogio)
        Me.pnlLicenca.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlLicenca.Location = New System.Drawing.Point(0, 708)
        Me.pnlLicenca.Name = "pnlLicenca"
        Me.pnlLicenca.Size = New System.Drawing.Size(240, 60)
        Me.pnlLicenca.TabIndex = 42
        '
        'LblSair
        '
        Me.LblSair.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblSair.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSair.ForeColor = System.Drawing.Color.White
        Me.LblSair.Location = New System.Drawing.Point(14, 35)
        Me.LblSair.Name = "LblSair"
        Me.LblSair.Size = New System.Drawing.Size(35, 16)
        Me.LblSair.TabIndex = 113
        Me.LblSair.Text = "Sair"
        Me.LblSair.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PBTerminarSessao
        '
        Me.PBTerminarSessao.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBTerminarSessao.Image = My.Resources.Resources.logout_24x24
        Me.PBTerminarSessao.Location = New System.Drawing.Point(17, 7)
        Me.PBTerminarSessao.Name = "PBTerminarSessao"
        Me.PBTerminarSessao.Size = New System.Drawing.Size(30, 32)
        Me.PBTerminarSessao.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBTerminarSessao.TabIndex = 9
        Me.PBTerminarSessao.TabStop = False
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.Panel10.Location = New System.Drawing.Point(-2, 59)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(260, 1)
        Me.Panel10.TabIndex = 112
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.Panel8.Location = New System.Drawing.Point(-10, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(260, 1)
        Me.Panel8.TabIndex = 81
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.Panel1.Location = New System.Drawing.Point(66, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1, 68)
        Me.Panel1.TabIndex = 42
        '
        'LblData
        '
        Me.LblData.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblData.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.LblData.Location = New System.Drawing.Point(116, 33)
        Me.LblData.Name = "LblData"
        Me.LblData.Size = New System.Drawing.Size(108, 18)
        Me.LblData.TabIndex = 39
        Me.LblData.Text = "Data"
        Me.LblData.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBRelogio
        '
        Me.PBRelogio.Image = My.Resources.Resources.relogio_16x16_Silver
        Me.PBRelogio.Location = New System.Drawing.Point(83, 17)
        Me.PBRelogio.Name = "PBRelogio"
        Me.PBRelogio.Size = New System.Drawing.Size(27, 32)
        Me.PBRelogio.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBRelogio.TabIndex = 37
        Me.PBRelogio.TabStop = False
        '
        'lblRelogio
        '
        Me.lblRelogio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRelogio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.lblRelogio.Location = New System.Drawing.Point(116, 15)
        Me.lblRelogio.Name = "lblRelogio"
        Me.lblRelogio.Size = New System.Drawing.Size(108, 18)
        Me.lblRelogio.TabIndex = 25
        Me.lblRelogio.Text = "Relogio"
        Me.lblRelogio.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PnlEsquerdo
        '
        Me.PnlEsquerdo.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.PnlEsquerdo.Controls.Add(Me.Panel35)
        Me.PnlEsquerdo.Controls.Add(Me.BtnOutros)
        Me.PnlEsquerdo.Controls.Add(Me.Panel11)
        Me.PnlEsquerdo.Controls.Add(Me.BtnImportacaoArtigos)
        Me.PnlEsquerdo.Controls.Add(Me.Panel9)
        Me.PnlEsquerdo.Controls.Add(Me.BtnVisualizacao)
        Me.PnlEsquerdo.Controls.Add(Me.PBLogoTexto)
        Me.PnlEsquerdo.Controls.Add(Me.PBLogo)
        Me.PnlEsquerdo.Controls.Add(Me.BtnDepartamentos)
        Me.PnlEsquerdo.Controls.Add(Me.BtnLojas)
        Me.PnlEsquerdo.Controls.Add(Me.PnlBarraBotoes)
        Me.PnlEsquerdo.Controls.Add(Me.BtnUnidades)
        Me.PnlEsquerdo.Controls.Add(Me.Panel5)
        Me.PnlEsquerdo.Controls.Add(Me.BtnTaxas)
        Me.PnlEsquerdo.Controls.Add(Me.Panel4)
        Me.PnlEsquerdo.Controls.Add(Me.BtnUtilizadores)
        Me.PnlEsquerdo.Controls.Add(Me.BtnFamilias)
        Me.PnlEsquerdo.Controls.Add(Me.Panel7)
        Me.PnlEsquerdo.Controls.Add(Me.Panel6)
        Me.PnlEsquerdo.Controls.Add(Me.Panel2)
        Me.PnlEsquerdo.Controls.Add(Me.PBFoto)
        Me.PnlEsquerdo.Controls.Add(Me.LblBemVindo)
        Me.PnlEsquerdo.Controls.Add(Me.LblUserName)
        Me.PnlEsquerdo.Controls.Add(Me.PBBackFoto)
        Me.PnlEsquerdo.Controls.Add(Me.BtnArtigos)
        Me.PnlEsquerdo.Controls.Add(Me.PnlLinhaSuperior)
        Me.PnlEsquerdo.Controls.Add(Me.PBBaixo)
        Me.PnlEsquerdo.Controls.Add(Me.PBCantoSuperiorEsquerdo)
        Me.PnlEsquerdo.Controls.Add(Me.pnlLicenca)
        Me.PnlEsquerdo.Dock = System.Windows.Forms.DockStyle.Left
        Me.PnlEsquerdo.Location = New System.Drawing.Point(0, 0)
        Me.PnlEsquerdo.Name = "PnlEsquerdo"
        Me.PnlEsquerdo.Size = New System.Drawing.Size(240, 768)
        Me.PnlEsquerdo.TabIndex = 4
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.Black
        Me.Panel35.Location = New System.Drawing.Point(-10, 656)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(260, 1)
        Me.Panel35.TabIndex = 122
        Me.Panel35.Visible = False
        '
        'BtnOutros
        '
        Me.BtnOutros.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.BtnOutros.BackgroundImage = CType(resources.GetObject("BtnOutros.BackgroundImage"), System.Drawing.Image)
        Me.BtnOutros.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BtnOutros.FlatAppearance.BorderSize = 0
        Me.BtnOutros.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BtnOutros.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.BtnOutros.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnOutros.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOutros.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.BtnOutros.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnOutros.Location = New System.Drawing.Point(3, 657)
        Me.BtnOutros.Name = "BtnOutros"
        Me.BtnOutros.Size = New System.Drawing.Size(236, 50)
        Me.BtnOutros.TabIndex = 121
        Me.BtnOutros.Text = "Outros"
        Me.BtnOutros.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnOutros.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnOutros.UseVisualStyleBackColor = False
        Me.BtnOutros.Visible = False
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Black
        Me.Panel11.Location = New System.Drawing.Point(-10, 419)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(260, 1)
        Me.Panel11.TabIndex = 120
        '
        'BtnImportacaoArtigos
        '
        Me.BtnImportacaoArtigos.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.BtnImportacaoArtigos.BackgroundImage = CType(resources.GetObject("BtnImportacaoArtigos.BackgroundImage"), System.Drawing.Image)
        Me.BtnImportacaoArtigos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BtnImportacaoArtigos.FlatAppearance.BorderSize = 0
        Me.BtnImportacaoArtigos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BtnImportacaoArtigos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.BtnImportacaoArtigos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnImportacaoArtigos.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnImportacaoArtigos.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.BtnImportacaoArtigos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnImportacaoArtigos.Location = New System.Drawing.Point(2, 369)
        Me.BtnImportacaoArtigos.Name = "BtnImportacaoArtigos"
        Me.BtnImportacaoArtigos.Size = New System.Drawing.Size(236, 50)
        Me.BtnImportacaoArtigos.TabIndex = 119
        Me.BtnImportacaoArtigos.Text = "Importar"
        Me.BtnImportacaoArtigos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnImportacaoArtigos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnImportacaoArtigos.UseVisualStyleBackColor = False
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Black
        Me.Panel9.Location = New System.Drawing.Point(-10, 368)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(260, 1)
        Me.Panel9.TabIndex = 118
        '
        'BtnVisualizacao
        '
        Me.BtnVisualizacao.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.BtnVisualizacao.BackgroundImage = CType(resources.GetObject("BtnVisualizacao.BackgroundImage"), System.Drawing.Image)
        Me.BtnVisualizacao.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BtnVisualizacao.FlatAppearance.BorderSize = 0
        Me.BtnVisualizacao.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BtnVisualizacao.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.BtnVisualizacao.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnVisualizacao.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVisualizacao.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.BtnVisualizacao.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnVisualizacao.Location = New System.Drawing.Point(3, 318)
        Me.BtnVisualizacao.Name = "BtnVisualizacao"
        Me.BtnVisualizacao.Size = New System.Drawing.Size(236, 50)
        Me.BtnVisualizacao.TabIndex = 117
        Me.BtnVisualizacao.Text = "Visualização"
        Me.BtnVisualizacao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnVisualizacao.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnVisualizacao.UseVisualStyleBackColor = False
        '
        'PBLogoTexto
        '
        Me.PBLogoTexto.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.PBLogoTexto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBLogoTexto.Image = My.Resources.Resources.logo_220x60
        Me.PBLogoTexto.Location = New System.Drawing.Point(3, 3)
        Me.PBLogoTexto.Name = "PBLogoTexto"
        Me.PBLogoTexto.Size = New System.Drawing.Size(235, 55)
        Me.PBLogoTexto.TabIndex = 116
        Me.PBLogoTexto.TabStop = False
        Me.PBLogoTexto.Visible = False
        '
        'PBLogo
        '
        Me.PBLogo.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.PBLogo.Image = My.Resources.Resources.logo60x60
        Me.PBLogo.Location = New System.Drawing.Point(4, 4)
        Me.PBLogo.Name = "PBLogo"
        Me.PBLogo.Size = New System.Drawing.Size(50, 50)
        Me.PBLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBLogo.TabIndex = 115
        Me.PBLogo.TabStop = False
        '
        'BtnDepartamentos
        '
        Me.BtnDepartamentos.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.BtnDepartamentos.BackgroundImage = CType(resources.GetObject("BtnDepartamentos.BackgroundImage"), System.Drawing.Image)
        Me.BtnDepartamentos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BtnDepartamentos.FlatAppearance.BorderSize = 0
        Me.BtnDepartamentos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BtnDepartamentos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.BtnDepartamentos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDepartamentos.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDepartamentos.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.BtnDepartamentos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnDepartamentos.Location = New System.Drawing.Point(3, 563)
        Me.BtnDepartamentos.Name = "BtnDepartamentos"
        Me.BtnDepartamentos.Size = New System.Drawing.Size(236, 50)
        Me.BtnDepartamentos.TabIndex = 114
        Me.BtnDepartamentos.Text = "Departamentos"
        Me.BtnDepartamentos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnDepartamentos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnDepartamentos.UseVisualStyleBackColor = False
        Me.BtnDepartamentos.Visible = False
        '
        'BtnLojas
        '
        Me.BtnLojas.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.BtnLojas.BackgroundImage = CType(resources.GetObject("BtnLojas.BackgroundImage"), System.Drawing.Image)
        Me.BtnLojas.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BtnLojas.FlatAppearance.BorderSize = 0
        Me.BtnLojas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BtnLojas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.BtnLojas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLojas.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLojas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.BtnLojas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnLojas.Location = New System.Drawing.Point(1, 527)
        Me.BtnLojas.Name = "BtnLojas"
        Me.BtnLojas.Size = New System.Drawing.Size(236, 50)
        Me.BtnLojas.TabIndex = 112
        Me.BtnLojas.Text = "Lojas"
        Me.BtnLojas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnLojas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnLojas.UseVisualStyleBackColor = False
        Me.BtnLojas.Visible = False
        '
        'PnlBarraBotoes
        '
        Me.PnlBarraBotoes.BackColor = System.Drawing.Color.Maroon
        Me.PnlBarraBotoes.Location = New System.Drawing.Point(-1, 115)
        Me.PnlBarraBotoes.Name = "PnlBarraBotoes"
        Me.PnlBarraBotoes.Size = New System.Drawing.Size(4, 50)
        Me.PnlBarraBotoes.TabIndex = 92
        '
        'BtnUnidades
        '
        Me.BtnUnidades.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.BtnUnidades.BackgroundImage = CType(resources.GetObject("BtnUnidades.BackgroundImage"), System.Drawing.Image)
        Me.BtnUnidades.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BtnUnidades.FlatAppearance.BorderSize = 0
        Me.BtnUnidades.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BtnUnidades.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.BtnUnidades.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnUnidades.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUnidades.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.BtnUnidades.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnUnidades.Location = New System.Drawing.Point(3, 216)
        Me.BtnUnidades.Name = "BtnUnidades"
        Me.BtnUnidades.Size = New System.Drawing.Size(236, 50)
        Me.BtnUnidades.TabIndex = 93
        Me.BtnUnidades.Text = "Unidades"
        Me.BtnUnidades.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnUnidades.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnUnidades.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Black
        Me.Panel5.Location = New System.Drawing.Point(-10, 266)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(260, 1)
        Me.Panel5.TabIndex = 110
        '
        'BtnTaxas
        '
        Me.BtnTaxas.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.BtnTaxas.BackgroundImage = CType(resources.GetObject("BtnTaxas.BackgroundImage"), System.Drawing.Image)
        Me.BtnTaxas.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BtnTaxas.FlatAppearance.BorderSize = 0
        Me.BtnTaxas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BtnTaxas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.BtnTaxas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnTaxas.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnTaxas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.BtnTaxas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnTaxas.Location = New System.Drawing.Point(3, 267)
        Me.BtnTaxas.Name = "BtnTaxas"
        Me.BtnTaxas.Size = New System.Drawing.Size(236, 50)
        Me.BtnTaxas.TabIndex = 94
        Me.BtnTaxas.Text = "Taxas"
        Me.BtnTaxas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnTaxas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnTaxas.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(-10, 317)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(260, 1)
        Me.Panel4.TabIndex = 109
        '
        'BtnUtilizadores
        '
        Me.BtnUtilizadores.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.BtnUtilizadores.BackgroundImage = CType(resources.GetObject("BtnUtilizadores.BackgroundImage"), System.Drawing.Image)
        Me.BtnUtilizadores.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BtnUtilizadores.FlatAppearance.BorderSize = 0
        Me.BtnUtilizadores.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BtnUtilizadores.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.BtnUtilizadores.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnUtilizadores.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUtilizadores.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.BtnUtilizadores.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnUtilizadores.Location = New System.Drawing.Point(1, 490)
        Me.BtnUtilizadores.Name = "BtnUtilizadores"
        Me.BtnUtilizadores.Size = New System.Drawing.Size(236, 50)
        Me.BtnUtilizadores.TabIndex = 95
        Me.BtnUtilizadores.Text = "Utilizadores"
        Me.BtnUtilizadores.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnUtilizadores.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnUtilizadores.UseVisualStyleBackColor = False
        Me.BtnUtilizadores.Visible = False
        '
        'BtnFamilias
        '
        Me.BtnFamilias.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.BtnFamilias.BackgroundImage = CType(resources.GetObject("BtnFamilias.BackgroundImage"), System.Drawing.Image)
        Me.BtnFamilias.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BtnFamilias.FlatAppearance.BorderSize = 0
        Me.BtnFamilias.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BtnFamilias.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.BtnFamilias.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnFamilias.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFamilias.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.BtnFamilias.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnFamilias.Location = New System.Drawing.Point(3, 165)
        Me.BtnFamilias.Name = "BtnFamilias"
        Me.BtnFamilias.Size = New System.Drawing.Size(236, 50)
        Me.BtnFamilias.TabIndex = 91
        Me.BtnFamilias.Text = "Famílias"
        Me.BtnFamilias.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnFamilias.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnFamilias.UseVisualStyleBackColor = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Black
        Me.Panel7.Location = New System.Drawing.Point(-10, 164)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(260, 1)
        Me.Panel7.TabIndex = 107
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Black
        Me.Panel6.Location = New System.Drawing.Point(-10, 215)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(260, 1)
        Me.Panel6.TabIndex = 106
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Panel2.Location = New System.Drawing.Point(-1, 114)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(3, 203)
        Me.Panel2.TabIndex = 104
        '
        'PBFoto
        '
        Me.PBFoto.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.PBFoto.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PBFoto.Image = CType(resources.GetObject("PBFoto.Image"), System.Drawing.Image)
        Me.PBFoto.Location = New System.Drawing.Point(3, 65)
        Me.PBFoto.Name = "PBFoto"
        Me.PBFoto.Size = New System.Drawing.Size(41, 41)
        Me.PBFoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBFoto.TabIndex = 87
        Me.PBFoto.TabStop = False
        '
        'LblBemVindo
        '
        Me.LblBemVindo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblBemVindo.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.LblBemVindo.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBemVindo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.LblBemVindo.Location = New System.Drawing.Point(54, 82)
        Me.LblBemVindo.Name = "LblBemVindo"
        Me.LblBemVindo.Size = New System.Drawing.Size(179, 23)
        Me.LblBemVindo.TabIndex = 85
        Me.LblBemVindo.Text = "abcdefghi"
        Me.LblBemVindo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblUserName
        '
        Me.LblUserName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblUserName.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.LblUserName.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUserName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.LblUserName.Location = New System.Drawing.Point(54, 65)
        Me.LblUserName.Name = "LblUserName"
        Me.LblUserName.Size = New System.Drawing.Size(179, 18)
        Me.LblUserName.TabIndex = 86
        Me.LblUserName.Text = "abcdefghi"
        Me.LblUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBBackFoto
        '
        Me.PBBackFoto.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.PBBackFoto.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PBBackFoto.Location = New System.Drawing.Point(-2, 61)
        Me.PBBackFoto.Name = "PBBackFoto"
        Me.PBBackFoto.Size = New System.Drawing.Size(246, 52)
        Me.PBBackFoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBBackFoto.TabIndex = 97
        Me.PBBackFoto.TabStop = False
        '
        'BtnArtigos
        '
        Me.BtnArtigos.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.BtnArtigos.BackgroundImage = CType(resources.GetObject("BtnArtigos.BackgroundImage"), System.Drawing.Image)
        Me.BtnArtigos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BtnArtigos.FlatAppearance.BorderSize = 0
        Me.BtnArtigos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BtnArtigos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.BtnArtigos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnArtigos.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnArtigos.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.BtnArtigos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnArtigos.Location = New System.Drawing.Point(3, 114)
        Me.BtnArtigos.Name = "BtnArtigos"
        Me.BtnArtigos.Size = New System.Drawing.Size(235, 50)
        Me.BtnArtigos.TabIndex = 89
        Me.BtnArtigos.Text = "Artigos"
        Me.BtnArtigos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnArtigos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnArtigos.UseVisualStyleBackColor = False
        '
        'PnlLinhaSuperior
        '
        Me.PnlLinhaSuperior.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.PnlLinhaSuperior.Location = New System.Drawing.Point(-8, 113)
        Me.PnlLinhaSuperior.Name = "PnlLinhaSuperior"
        Me.PnlLinhaSuperior.Size = New System.Drawing.Size(260, 1)
        Me.PnlLinhaSuperior.TabIndex = 88
        '
        'PBBaixo
        '
        Me.PBBaixo.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.PBBaixo.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PBBaixo.Dock = System.Windows.Forms.DockStyle.Left
        Me.PBBaixo.Location = New System.Drawing.Point(0, 60)
        Me.PBBaixo.Name = "PBBaixo"
        Me.PBBaixo.Size = New System.Drawing.Size(240, 648)
        Me.PBBaixo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBBaixo.TabIndex = 84
        Me.PBBaixo.TabStop = False
        '
        'PBCantoSuperiorEsquerdo
        '
        Me.PBCantoSuperiorEsquerdo.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.PBCantoSuperiorEsquerdo.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PBCantoSuperiorEsquerdo.Dock = System.Windows.Forms.DockStyle.Top
        Me.PBCantoSuperiorEsquerdo.Location = New System.Drawing.Point(0, 0)
        Me.PBCantoSuperiorEsquerdo.Name = "PBCantoSuperiorEsquerdo"
        Me.PBCantoSuperiorEsquerdo.Size = New System.Drawing.Size(240, 60)
        Me.PBCantoSuperiorEsquerdo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBCantoSuperiorEsquerdo.TabIndex = 58
        Me.PBCantoSuperiorEsquerdo.TabStop = False
        '
        'TimerInfoRolante
        '
        Me.TimerInfoRolante.Enabled = True
        Me.TimerInfoRolante.Interval = 50
        '
        'FrmPrincipalV2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1366, 768)
        Me.Controls.Add(Me.PnlGlobal)
        Me.Controls.Add(Me.PnlSuperior)
        Me.Controls.Add(Me.PnlEsquerdo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmPrincipalV2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CYRELIN"
        Me.PnlSuperior.ResumeLayout(False)
        CType(Me.PBLogoEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBConfig, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBAllEmpresas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBHome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRestaurar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMinimizar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBConfiguracoes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBAvisos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMaximizar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMostrarEmpresas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBLogout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlGlobal.ResumeLayout(False)
        Me.PnlOutrosV2.ResumeLayout(False)
        Me.Panel33.ResumeLayout(False)
        CType(Me.PBIngredientes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel31.ResumeLayout(False)
        CType(Me.PBIsencoes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel29.ResumeLayout(False)
        CType(Me.PBCBarras, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel27.ResumeLayout(False)
        CType(Me.PBUtilizadores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEspeciais, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel25.ResumeLayout(False)
        CType(Me.PBOperadores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBClientes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel23.ResumeLayout(False)
        CType(Me.PBNutrientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBFornecedores, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel21.ResumeLayout(False)
        CType(Me.PBCartoes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBDocumentos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel19.ResumeLayout(False)
        CType(Me.PBPromocoes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBPrecos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel17.ResumeLayout(False)
        CType(Me.PBModoPagamento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMapas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel15.ResumeLayout(False)
        CType(Me.PBVendedores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBTarefas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel13.ResumeLayout(False)
        CType(Me.PBStocks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBATalhos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        Me.PnlImportacaoArtigosV2.ResumeLayout(False)
        Me.PnlVisualizacaoV2.ResumeLayout(False)
        Me.PnlDepartamentosV2.ResumeLayout(False)
        Me.PnlLojasV2.ResumeLayout(False)
        Me.PnlUtilizadoresV2.ResumeLayout(False)
        Me.PnlTaxasV2.ResumeLayout(False)
        Me.PnlUnidadesV2.ResumeLayout(False)
        Me.PnlArtigosV2.ResumeLayout(False)
        Me.PnlFamiliasV2.ResumeLayout(False)
        Me.pnlLicenca.ResumeLayout(False)
        CType(Me.PBTerminarSessao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRelogio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEsquerdo.ResumeLayout(False)
        CType(Me.PBLogoTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBFoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBackFoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBaixo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBCantoSuperiorEsquerdo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
