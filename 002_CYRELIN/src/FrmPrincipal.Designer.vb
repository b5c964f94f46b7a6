Partial Class FrmPrincipal
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPrincipal))
        Me.PnlEsquerdo = New System.Windows.Forms.Panel()
        Me.PBFoto = New System.Windows.Forms.PictureBox()
        Me.LblUserName = New System.Windows.Forms.Label()
        Me.BtnTarefasAll = New System.Windows.Forms.Button()
        Me.LblBemVindo = New System.Windows.Forms.Label()
        Me.BtnTarefas = New System.Windows.Forms.Button()
        Me.BtnIVA = New System.Windows.Forms.Button()
        Me.BtnTiposDocumentos = New System.Windows.Forms.Button()
        Me.BtnOperadores = New System.Windows.Forms.Button()
        Me.BtnMapas = New System.Windows.Forms.Button()
        Me.BtnIP = New System.Windows.Forms.Button()
        Me.BtnClientes = New System.Windows.Forms.Button()
        Me.BtnFamilias = New System.Windows.Forms.Button()
        Me.BtnArtigos = New System.Windows.Forms.Button()
        Me.PnlBarraBotoes = New System.Windows.Forms.Panel()
        Me.BtnFornecedores = New System.Windows.Forms.Button()
        Me.BtnOutros = New System.Windows.Forms.Button()
        Me.pnlLicenca = New System.Windows.Forms.Panel()
        Me.LblData = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PBRelogio = New System.Windows.Forms.PictureBox()
        Me.PBTerminarSessao = New System.Windows.Forms.PictureBox()
        Me.lblRelogio = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PnlStatus = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.PBEmpresas = New System.Windows.Forms.PictureBox()
        Me.LblEmpresa = New System.Windows.Forms.Label()
        Me.LblNomeEmpresa = New System.Windows.Forms.Label()
        Me.lblrolante = New System.Windows.Forms.Label()
        Me.PBUtilizadores = New System.Windows.Forms.PictureBox()
        Me.PnlSuperior = New System.Windows.Forms.Panel()
        Me.PBFrente = New System.Windows.Forms.PictureBox()
        Me.PBMaximizar = New System.Windows.Forms.PictureBox()
        Me.PBMin = New System.Windows.Forms.PictureBox()
        Me.PBFechar = New System.Windows.Forms.PictureBox()
        Me.PBMinimizar = New System.Windows.Forms.PictureBox()
        Me.PBRestaurar = New System.Windows.Forms.PictureBox()
        Me.PnlSuperiorOp = New System.Windows.Forms.Panel()
        Me.PBConfiguracoes = New System.Windows.Forms.PictureBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.PBSobre = New System.Windows.Forms.PictureBox()
        Me.PnlGlobal = New System.Windows.Forms.Panel()
        Me.PnlStocks = New System.Windows.Forms.Panel()
        Me.BtnStocksHistorico = New System.Windows.Forms.Button()
        Me.BtnStocksInventario = New System.Windows.Forms.Button()
        Me.BtnStocksInOut = New System.Windows.Forms.Button()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.PnlOutros = New System.Windows.Forms.Panel()
        Me.BtnStocks = New System.Windows.Forms.Button()
        Me.BtnApagarDados = New System.Windows.Forms.Button()
        Me.BtnVendedores = New System.Windows.Forms.Button()
        Me.BtnUnidades = New System.Windows.Forms.Button()
        Me.BtnNutrientes = New System.Windows.Forms.Button()
        Me.BtnIngredientes = New System.Windows.Forms.Button()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.PnlArtigos = New System.Windows.Forms.Panel()
        Me.PnlFamilias = New System.Windows.Forms.Panel()
        Me.BtnFamAtalhoArt = New System.Windows.Forms.Button()
        Me.BtnFamTeclas = New System.Windows.Forms.Button()
        Me.BtnFamiliasOp = New System.Windows.Forms.Button()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.BtnPCMV = New System.Windows.Forms.Button()
        Me.BtnPrecoDetalhe = New System.Windows.Forms.Button()
        Me.BtnTeclas = New System.Windows.Forms.Button()
        Me.BtnPCMC = New System.Windows.Forms.Button()
        Me.BtnArtigosOp = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.BtnPreco = New System.Windows.Forms.Button()
        Me.IconSystemTray = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.TimerRelogio = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TimerTextoRolante = New System.Windows.Forms.Timer(Me.components)
        Me.PnlEsquerdo.SuspendLayout()
        CType(Me.PBFoto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLicenca.SuspendLayout()
        CType(Me.PBRelogio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBTerminarSessao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlStatus.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.PBEmpresas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBUtilizadores, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlSuperior.SuspendLayout()
        CType(Me.PBFrente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMaximizar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBFechar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMinimizar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRestaurar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlSuperiorOp.SuspendLayout()
        CType(Me.PBConfiguracoes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBSobre, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlGlobal.SuspendLayout()
        Me.PnlStocks.SuspendLayout()
        Me.PnlOutros.SuspendLayout()
        Me.PnlArtigos.SuspendLayout()
        Me.PnlFamilias.SuspendLayout()
        Me.SuspendLayout()
        '
        'PnlEsquerdo
        '
        Me.PnlEsquerdo.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PnlEsquerdo.Controls.Add(Me.PBFoto)
        Me.PnlEsquerdo.Controls.Add(Me.LblUserName)
        Me.PnlEsquerdo.Controls.Add(Me.BtnTarefasAll)
        Me.PnlEsquerdo.Controls.Add(Me.LblBemVindo)
        Me.PnlEsquerdo.Controls.Add(Me.BtnTarefas)
        Me.PnlEsquerdo.Controls.Add(Me.BtnIVA)
        Me.PnlEsquerdo.Controls.Add(Me.BtnTiposDocumentos)
        Me.PnlEsquerdo.Controls.Add(Me.BtnOperadores)
        Me.PnlEsquerdo.Controls.Add(Me.BtnMapas)
        Me.PnlEsquerdo.Controls.Add(Me.BtnIP)
        Me.PnlEsquerdo.Controls.Add(Me.BtnClientes)
        Me.PnlEsquerdo.Controls.Add(Me.BtnFamilias)
        Me.PnlEsquerdo.Controls.Add(Me.BtnArtigos)
        Me.PnlEsquerdo.Controls.Add(Me.PnlBarraBotoes)
        Me.PnlEsquerdo.Controls.Add(Me.BtnFornecedores)
        Me.PnlEsquerdo.Controls.Add(Me.BtnOutros)
        Me.PnlEsquerdo.Controls.Add(Me.pnlLicenca)
        Me.PnlEsquerdo.Controls.Add(Me.Panel3)
        Me.PnlEsquerdo.Dock = System.Windows.Forms.DockStyle.Left
        Me.PnlEsquerdo.Location = New System.Drawing.Point(0, 0)
        Me.PnlEsquerdo.Name = "PnlEsquerdo"
        Me.PnlEsquerdo.Size = New System.Drawing.Size(220, 744)
        Me.PnlEsquerdo.TabIndex = 3
        '
        'PBFoto
        '
        Me.PBFoto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBFoto.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PBFoto.Image = My.Resources.Resources.UserSemFotoUsers
        Me.PBFoto.Location = New System.Drawing.Point(20, 55)
        Me.PBFoto.Name = "PBFoto"
        Me.PBFoto.Size = New System.Drawing.Size(30, 32)
        Me.PBFoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBFoto.TabIndex = 13
        Me.PBFoto.TabStop = False
        '
        'LblUserName
        '
        Me.LblUserName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblUserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUserName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.LblUserName.Location = New System.Drawing.Point(46, 54)
        Me.LblUserName.Name = "LblUserName"
        Me.LblUserName.Size = New System.Drawing.Size(165, 15)
        Me.LblUserName.TabIndex = 10
        Me.LblUserName.Text = "abcdefghi"
        Me.LblUserName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnTarefasAll
        '
        Me.BtnTarefasAll.FlatAppearance.BorderSize = 0
        Me.BtnTarefasAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnTarefasAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnTarefasAll.ForeColor = System.Drawing.Color.White
        Me.BtnTarefasAll.Image = CType(resources.GetObject("BtnTarefasAll.Image"), System.Drawing.Image)
        Me.BtnTarefasAll.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnTarefasAll.Location = New System.Drawing.Point(10, 145)
        Me.BtnTarefasAll.Name = "BtnTarefasAll"
        Me.BtnTarefasAll.Size = New System.Drawing.Size(207, 41)
        Me.BtnTarefasAll.TabIndex = 57
        Me.BtnTarefasAll.Text = "Tarefas"
        Me.BtnTarefasAll.UseVisualStyleBackColor = True
        '
        'LblBemVindo
        '
        Me.LblBemVindo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblBemVindo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBemVindo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.LblBemVindo.Location = New System.Drawing.Point(46, 72)
        Me.LblBemVindo.Name = "LblBemVindo"
        Me.LblBemVindo.Size = New System.Drawing.Size(165, 15)
        Me.LblBemVindo.TabIndex = 1
        Me.LblBemVindo.Text = "abcdefghi"
        Me.LblBemVindo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnTarefas
        '
        Me.BtnTarefas.FlatAppearance.BorderSize = 0
        Me.BtnTarefas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnTarefas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnTarefas.ForeColor = System.Drawing.Color.White
        Me.BtnTarefas.Image = CType(resources.GetObject("BtnTarefas.Image"), System.Drawing.Image)
        Me.BtnTarefas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnTarefas.Location = New System.Drawing.Point(7, 568)
        Me.BtnTarefas.Name = "BtnTarefas"
        Me.BtnTarefas.Size = New System.Drawing.Size(207, 41)
        Me.BtnTarefas.TabIndex = 56
        Me.BtnTarefas.Text = "M. Pagamento"
        Me.BtnTarefas.UseVisualStyleBackColor = True
        '
        'BtnIVA
        '
        Me.BtnIVA.FlatAppearance.BorderSize = 0
        Me.BtnIVA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnIVA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnIVA.ForeColor = System.Drawing.Color.White
        Me.BtnIVA.Image = CType(resources.GetObject("BtnIVA.Image"), System.Drawing.Image)
        Me.BtnIVA.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnIVA.Location = New System.Drawing.Point(7, 521)
        Me.BtnIVA.Name = "BtnIVA"
        Me.BtnIVA.Size = New System.Drawing.Size(207, 41)
        Me.BtnIVA.TabIndex = 55
        Me.BtnIVA.Text = "IVA"
        Me.BtnIVA.UseVisualStyleBackColor = True
        '
        'BtnTiposDocumentos
        '
        Me.BtnTiposDocumentos.FlatAppearance.BorderSize = 0
        Me.BtnTiposDocumentos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnTiposDocumentos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnTiposDocumentos.ForeColor = System.Drawing.Color.White
        Me.BtnTiposDocumentos.Image = CType(resources.GetObject("BtnTiposDocumentos.Image"), System.Drawing.Image)
        Me.BtnTiposDocumentos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnTiposDocumentos.Location = New System.Drawing.Point(7, 474)
        Me.BtnTiposDocumentos.Name = "BtnTiposDocumentos"
        Me.BtnTiposDocumentos.Size = New System.Drawing.Size(207, 41)
        Me.BtnTiposDocumentos.TabIndex = 54
        Me.BtnTiposDocumentos.Text = "T. Documentos"
        Me.BtnTiposDocumentos.UseVisualStyleBackColor = True
        '
        'BtnOperadores
        '
        Me.BtnOperadores.FlatAppearance.BorderSize = 0
        Me.BtnOperadores.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnOperadores.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOperadores.ForeColor = System.Drawing.Color.White
        Me.BtnOperadores.Image = CType(resources.GetObject("BtnOperadores.Image"), System.Drawing.Image)
        Me.BtnOperadores.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnOperadores.Location = New System.Drawing.Point(7, 427)
        Me.BtnOperadores.Name = "BtnOperadores"
        Me.BtnOperadores.Size = New System.Drawing.Size(207, 41)
        Me.BtnOperadores.TabIndex = 53
        Me.BtnOperadores.Text = "Operadores"
        Me.BtnOperadores.UseVisualStyleBackColor = True
        '
        'BtnMapas
        '
        Me.BtnMapas.FlatAppearance.BorderSize = 0
        Me.BtnMapas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMapas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMapas.ForeColor = System.Drawing.Color.White
        Me.BtnMapas.Image = CType(resources.GetObject("BtnMapas.Image"), System.Drawing.Image)
        Me.BtnMapas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnMapas.Location = New System.Drawing.Point(7, 380)
        Me.BtnMapas.Name = "BtnMapas"
        Me.BtnMapas.Size = New System.Drawing.Size(207, 41)
        Me.BtnMapas.TabIndex = 52
        Me.BtnMapas.Text = "Mapas"
        Me.BtnMapas.UseVisualStyleBackColor = True
        '
        'BtnIP
        '
        Me.BtnIP.FlatAppearance.BorderSize = 0
        Me.BtnIP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnIP.ForeColor = System.Drawing.Color.White
        Me.BtnIP.Image = CType(resources.GetObject("BtnIP.Image"), System.Drawing.Image)
        Me.BtnIP.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnIP.Location = New System.Drawing.Point(7, 333)
        Me.BtnIP.Name = "BtnIP"
        Me.BtnIP.Size = New System.Drawing.Size(207, 41)
        Me.BtnIP.TabIndex = 51
        Me.BtnIP.Text = "IP"
        Me.BtnIP.UseVisualStyleBackColor = True
        '
        'BtnClientes
        '
        Me.BtnClientes.FlatAppearance.BorderSize = 0
        Me.BtnClientes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnClientes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClientes.ForeColor = System.Drawing.Color.White
        Me.BtnClientes.Image = CType(resources.GetObject("BtnClientes.Image"), System.Drawing.Image)
        Me.BtnClientes.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnClientes.Location = New System.Drawing.Point(7, 286)
        Me.BtnClientes.Name = "BtnClientes"
        Me.BtnClientes.Size = New System.Drawing.Size(207, 41)
        Me.BtnClientes.TabIndex = 50
        Me.BtnClientes.Text = "Clientes"
        Me.BtnClientes.UseVisualStyleBackColor = True
        '
        'BtnFamilias
        '
        Me.BtnFamilias.FlatAppearance.BorderSize = 0
        Me.BtnFamilias.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnFamilias.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFamilias.ForeColor = System.Drawing.Color.White
        Me.BtnFamilias.Image = CType(resources.GetObject("BtnFamilias.Image"), System.Drawing.Image)
        Me.BtnFamilias.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnFamilias.Location = New System.Drawing.Point(7, 239)
        Me.BtnFamilias.Name = "BtnFamilias"
        Me.BtnFamilias.Size = New System.Drawing.Size(207, 41)
        Me.BtnFamilias.TabIndex = 49
        Me.BtnFamilias.Text = "Familias"
        Me.BtnFamilias.UseVisualStyleBackColor = True
        '
        'BtnArtigos
        '
        Me.BtnArtigos.FlatAppearance.BorderSize = 0
        Me.BtnArtigos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BtnArtigos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnArtigos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnArtigos.ForeColor = System.Drawing.Color.White
        Me.BtnArtigos.Image = CType(resources.GetObject("BtnArtigos.Image"), System.Drawing.Image)
        Me.BtnArtigos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnArtigos.Location = New System.Drawing.Point(12, 192)
        Me.BtnArtigos.Name = "BtnArtigos"
        Me.BtnArtigos.Size = New System.Drawing.Size(201, 41)
        Me.BtnArtigos.TabIndex = 48
        Me.BtnArtigos.Text = "Artigos"
        Me.BtnArtigos.UseVisualStyleBackColor = True
        '
        'PnlBarraBotoes
        '
        Me.PnlBarraBotoes.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.PnlBarraBotoes.Location = New System.Drawing.Point(3, 98)
        Me.PnlBarraBotoes.Name = "PnlBarraBotoes"
        Me.PnlBarraBotoes.Size = New System.Drawing.Size(4, 43)
        Me.PnlBarraBotoes.TabIndex = 47
        '
        'BtnFornecedores
        '
        Me.BtnFornecedores.FlatAppearance.BorderSize = 0
        Me.BtnFornecedores.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BtnFornecedores.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnFornecedores.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.BtnFornecedores.ForeColor = System.Drawing.Color.White
        Me.BtnFornecedores.Image = CType(resources.GetObject("BtnFornecedores.Image"), System.Drawing.Image)
        Me.BtnFornecedores.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnFornecedores.Location = New System.Drawing.Point(12, 98)
        Me.BtnFornecedores.Name = "BtnFornecedores"
        Me.BtnFornecedores.Size = New System.Drawing.Size(201, 41)
        Me.BtnFornecedores.TabIndex = 46
        Me.BtnFornecedores.Text = "Fornecedores"
        Me.BtnFornecedores.UseVisualStyleBackColor = True
        '
        'BtnOutros
        '
        Me.BtnOutros.FlatAppearance.BorderSize = 0
        Me.BtnOutros.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BtnOutros.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnOutros.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.BtnOutros.ForeColor = System.Drawing.Color.White
        Me.BtnOutros.Image = CType(resources.GetObject("BtnOutros.Image"), System.Drawing.Image)
        Me.BtnOutros.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnOutros.Location = New System.Drawing.Point(10, 615)
        Me.BtnOutros.Name = "BtnOutros"
        Me.BtnOutros.Size = New System.Drawing.Size(201, 41)
        Me.BtnOutros.TabIndex = 45
        Me.BtnOutros.Text = "Outros"
        Me.BtnOutros.UseVisualStyleBackColor = True
        '
        'pnlLicenca
        '
        Me.pnlLicenca.Controls.Add(Me.LblData)
        Me.pnlLicenca.Controls.Add(Me.Panel4)
        Me.pnlLicenca.Controls.Add(Me.PBRelogio)
        Me.pnlLicenca.Controls.Add(Me.PBTerminarSessao)
        Me.pnlLicenca.Controls.Add(Me.lblRelogio)
        Me.pnlLicenca.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlLicenca.Location = New System.Drawing.Point(0, 699)
        Me.pnlLicenca.Name = "pnlLicenca"
        Me.pnlLicenca.Size = New System.Drawing.Size(220, 45)
        Me.pnlLicenca.TabIndex = 42
        '
        'LblData
        '
        Me.LblData.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblData.ForeColor = System.Drawing.Color.White
        Me.LblData.Location = New System.Drawing.Point(86, 25)
        Me.LblData.Name = "LblData"
        Me.LblData.Size = New System.Drawing.Size(127, 18)
        Me.LblData.TabIndex = 39
        Me.LblData.Text = "Data"
        Me.LblData.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.Panel4.Location = New System.Drawing.Point(-11, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(251, 1)
        Me.Panel4.TabIndex = 38
        '
        'PBRelogio
        '
        Me.PBRelogio.Image = CType(resources.GetObject("PBRelogio.Image"), System.Drawing.Image)
        Me.PBRelogio.Location = New System.Drawing.Point(44, 7)
        Me.PBRelogio.Name = "PBRelogio"
        Me.PBRelogio.Size = New System.Drawing.Size(27, 32)
        Me.PBRelogio.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBRelogio.TabIndex = 37
        Me.PBRelogio.TabStop = False
        '
        'PBTerminarSessao
        '
        Me.PBTerminarSessao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBTerminarSessao.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBTerminarSessao.Image = CType(resources.GetObject("PBTerminarSessao.Image"), System.Drawing.Image)
        Me.PBTerminarSessao.Location = New System.Drawing.Point(10, 7)
        Me.PBTerminarSessao.Name = "PBTerminarSessao"
        Me.PBTerminarSessao.Size = New System.Drawing.Size(30, 32)
        Me.PBTerminarSessao.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBTerminarSessao.TabIndex = 9
        Me.PBTerminarSessao.TabStop = False
        '
        'lblRelogio
        '
        Me.lblRelogio.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRelogio.ForeColor = System.Drawing.Color.White
        Me.lblRelogio.Location = New System.Drawing.Point(86, 4)
        Me.lblRelogio.Name = "lblRelogio"
        Me.lblRelogio.Size = New System.Drawing.Size(127, 18)
        Me.lblRelogio.TabIndex = 25
        Me.lblRelogio.Text = "Relogio"
        Me.lblRelogio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.Panel3.Location = New System.Drawing.Point(-7, 97)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(251, 1)
        Me.Panel3.TabIndex = 41
        '
        'PnlStatus
        '
        Me.PnlStatus.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PnlStatus.Controls.Add(Me.Panel1)
        Me.PnlStatus.Controls.Add(Me.Panel6)
        Me.PnlStatus.Controls.Add(Me.lblrolante)
        Me.PnlStatus.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlStatus.Location = New System.Drawing.Point(220, 699)
        Me.PnlStatus.Name = "PnlStatus"
        Me.PnlStatus.Size = New System.Drawing.Size(1130, 45)
        Me.PnlStatus.TabIndex = 5
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.Panel1.Location = New System.Drawing.Point(0, -10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1984, 11)
        Me.Panel1.TabIndex = 45
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Panel6.Controls.Add(Me.Panel8)
        Me.Panel6.Controls.Add(Me.Panel7)
        Me.Panel6.Controls.Add(Me.PBEmpresas)
        Me.Panel6.Controls.Add(Me.LblEmpresa)
        Me.Panel6.Controls.Add(Me.LblNomeEmpresa)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel6.Location = New System.Drawing.Point(932, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(198, 45)
        Me.Panel6.TabIndex = 46
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.Panel8.Location = New System.Drawing.Point(-2, -5)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(3, 55)
        Me.Panel8.TabIndex = 42
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.Panel7.Location = New System.Drawing.Point(197, -2)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(3, 55)
        Me.Panel7.TabIndex = 40
        '
        'PBEmpresas
        '
        Me.PBEmpresas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBEmpresas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBEmpresas.Image = CType(resources.GetObject("PBEmpresas.Image"), System.Drawing.Image)
        Me.PBEmpresas.Location = New System.Drawing.Point(5, 7)
        Me.PBEmpresas.Name = "PBEmpresas"
        Me.PBEmpresas.Size = New System.Drawing.Size(30, 32)
        Me.PBEmpresas.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEmpresas.TabIndex = 13
        Me.PBEmpresas.TabStop = False
        '
        'LblEmpresa
        '
        Me.LblEmpresa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblEmpresa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEmpresa.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.LblEmpresa.Location = New System.Drawing.Point(31, 5)
        Me.LblEmpresa.Name = "LblEmpresa"
        Me.LblEmpresa.Size = New System.Drawing.Size(161, 17)
        Me.LblEmpresa.TabIndex = 10
        Me.LblEmpresa.Text = "Empresa"
        Me.LblEmpresa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblNomeEmpresa
        '
        Me.LblNomeEmpresa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblNomeEmpresa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomeEmpresa.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.LblNomeEmpresa.Location = New System.Drawing.Point(34, 22)
        Me.LblNomeEmpresa.Name = "LblNomeEmpresa"
        Me.LblNomeEmpresa.Size = New System.Drawing.Size(158, 19)
        Me.LblNomeEmpresa.TabIndex = 1
        Me.LblNomeEmpresa.Text = "Nome da Empresa"
        Me.LblNomeEmpresa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblrolante
        '
        Me.lblrolante.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblrolante.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrolante.ForeColor = System.Drawing.Color.White
        Me.lblrolante.Location = New System.Drawing.Point(-203, 5)
        Me.lblrolante.Name = "lblrolante"
        Me.lblrolante.Size = New System.Drawing.Size(948, 35)
        Me.lblrolante.TabIndex = 40
        Me.lblrolante.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblrolante.Visible = False
        '
        'PBUtilizadores
        '
        Me.PBUtilizadores.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBUtilizadores.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBUtilizadores.Image = CType(resources.GetObject("PBUtilizadores.Image"), System.Drawing.Image)
        Me.PBUtilizadores.Location = New System.Drawing.Point(1051, 6)
        Me.PBUtilizadores.Name = "PBUtilizadores"
        Me.PBUtilizadores.Size = New System.Drawing.Size(30, 32)
        Me.PBUtilizadores.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBUtilizadores.TabIndex = 12
        Me.PBUtilizadores.TabStop = False
        '
        'PnlSuperior
        '
        Me.PnlSuperior.BackColor = System.Drawing.Color.Gainsboro
        Me.PnlSuperior.Controls.Add(Me.PBFrente)
        Me.PnlSuperior.Controls.Add(Me.PBMaximizar)
        Me.PnlSuperior.Controls.Add(Me.PBMin)
        Me.PnlSuperior.Controls.Add(Me.PBFechar)
        Me.PnlSuperior.Controls.Add(Me.PBMinimizar)
        Me.PnlSuperior.Controls.Add(Me.PBRestaurar)
        Me.PnlSuperior.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperior.Location = New System.Drawing.Point(220, 0)
        Me.PnlSuperior.Name = "PnlSuperior"
        Me.PnlSuperior.Size = New System.Drawing.Size(1130, 55)
        Me.PnlSuperior.TabIndex = 6
        '
        'PBFrente
        '
        Me.PBFrente.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBFrente.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PBFrente.Location = New System.Drawing.Point(684, -12)
        Me.PBFrente.Name = "PBFrente"
        Me.PBFrente.Size = New System.Drawing.Size(219, 55)
        Me.PBFrente.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBFrente.TabIndex = 9
        Me.PBFrente.TabStop = False
        Me.PBFrente.Visible = False
        '
        'PBMaximizar
        '
        Me.PBMaximizar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBMaximizar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMaximizar.Image = CType(resources.GetObject("PBMaximizar.Image"), System.Drawing.Image)
        Me.PBMaximizar.Location = New System.Drawing.Point(1062, 8)
        Me.PBMaximizar.Name = "PBMaximizar"
        Me.PBMaximizar.Size = New System.Drawing.Size(30, 30)
        Me.PBMaximizar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMaximizar.TabIndex = 8
        Me.PBMaximizar.TabStop = False
        '
        'PBMin
        '
        Me.PBMin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMin.Image = CType(resources.GetObject("PBMin.Image"), System.Drawing.Image)
        Me.PBMin.Location = New System.Drawing.Point(6, 3)
        Me.PBMin.Name = "PBMin"
        Me.PBMin.Size = New System.Drawing.Size(42, 40)
        Me.PBMin.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMin.TabIndex = 1
        Me.PBMin.TabStop = False
        Me.PBMin.Visible = False
        '
        'PBFechar
        '
        Me.PBFechar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBFechar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBFechar.Image = CType(resources.GetObject("PBFechar.Image"), System.Drawing.Image)
        Me.PBFechar.Location = New System.Drawing.Point(1090, 8)
        Me.PBFechar.Name = "PBFechar"
        Me.PBFechar.Size = New System.Drawing.Size(30, 30)
        Me.PBFechar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBFechar.TabIndex = 6
        Me.PBFechar.TabStop = False
        '
        'PBMinimizar
        '
        Me.PBMinimizar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBMinimizar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMinimizar.Image = CType(resources.GetObject("PBMinimizar.Image"), System.Drawing.Image)
        Me.PBMinimizar.Location = New System.Drawing.Point(1033, 8)
        Me.PBMinimizar.Name = "PBMinimizar"
        Me.PBMinimizar.Size = New System.Drawing.Size(30, 30)
        Me.PBMinimizar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMinimizar.TabIndex = 5
        Me.PBMinimizar.TabStop = False
        '
        'PBRestaurar
        '
        Me.PBRestaurar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBRestaurar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBRestaurar.Image = CType(resources.GetObject("PBRestaurar.Image"), System.Drawing.Image)
        Me.PBRestaurar.Location = New System.Drawing.Point(1061, 8)
        Me.PBRestaurar.Name = "PBRestaurar"
        Me.PBRestaurar.Size = New System.Drawing.Size(30, 30)
        Me.PBRestaurar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBRestaurar.TabIndex = 7
        Me.PBRestaurar.TabStop = False
        Me.PBRestaurar.Visible = False
        '
        'PnlSuperiorOp
        '
        Me.PnlSuperiorOp.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PnlSuperiorOp.Controls.Add(Me.PBConfiguracoes)
        Me.PnlSuperiorOp.Controls.Add(Me.Panel5)
        Me.PnlSuperiorOp.Controls.Add(Me.PBUtilizadores)
        Me.PnlSuperiorOp.Controls.Add(Me.PBSobre)
        Me.PnlSuperiorOp.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperiorOp.Location = New System.Drawing.Point(220, 55)
        Me.PnlSuperiorOp.Name = "PnlSuperiorOp"
        Me.PnlSuperiorOp.Size = New System.Drawing.Size(1130, 43)
        Me.PnlSuperiorOp.TabIndex = 28
        '
        'PBConfiguracoes
        '
        Me.PBConfiguracoes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBConfiguracoes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBConfiguracoes.Image = CType(resources.GetObject("PBConfiguracoes.Image"), System.Drawing.Image)
        Me.PBConfiguracoes.Location = New System.Drawing.Point(1015, 6)
        Me.PBConfiguracoes.Name = "PBConfiguracoes"
        Me.PBConfiguracoes.Size = New System.Drawing.Size(30, 32)
        Me.PBConfiguracoes.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBConfiguracoes.TabIndex = 43
        Me.PBConfiguracoes.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.Panel5.Location = New System.Drawing.Point(1, 42)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1800, 1)
        Me.Panel5.TabIndex = 42
        '
        'PBSobre
        '
        Me.PBSobre.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBSobre.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBSobre.Image = CType(resources.GetObject("PBSobre.Image"), System.Drawing.Image)
        Me.PBSobre.Location = New System.Drawing.Point(1087, 6)
        Me.PBSobre.Name = "PBSobre"
        Me.PBSobre.Size = New System.Drawing.Size(30, 32)
        Me.PBSobre.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBSobre.TabIndex = 10
        Me.PBSobre.TabStop = False
        '
        'PnlGlobal
        '
        Me.PnlGlobal.BackColor = System.Drawing.Color.Gainsboro
        Me.PnlGlobal.Controls.Add(Me.PnlStocks)
        Me.PnlGlobal.Controls.Add(Me.PnlOutros)
        Me.PnlGlobal.Controls.Add(Me.PnlArtigos)
        Me.PnlGlobal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlGlobal.Location = New System.Drawing.Point(220, 98)
        Me.PnlGlobal.Name = "PnlGlobal"
        Me.PnlGlobal.Size = New System.Drawing.Size(1130, 601)
        Me.PnlGlobal.TabIndex = 30
        '
        'PnlStocks
        '
        Me.PnlStocks.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PnlStocks.Controls.Add(Me.BtnStocksHistorico)
        Me.PnlStocks.Controls.Add(Me.BtnStocksInventario)
        Me.PnlStocks.Controls.Add(Me.BtnStocksInOut)
        Me.PnlStocks.Controls.Add(Me.Panel12)
        Me.PnlStocks.Location = New System.Drawing.Point(218, 425)
        Me.PnlStocks.Name = "PnlStocks"
        Me.PnlStocks.Size = New System.Drawing.Size(215, 138)
        Me.PnlStocks.TabIndex = 28
        Me.PnlStocks.Visible = False
        '
        'BtnStocksHistorico
        '
        Me.BtnStocksHistorico.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BtnStocksHistorico.FlatAppearance.BorderSize = 0
        Me.BtnStocksHistorico.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnStocksHistorico.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnStocksHistorico.ForeColor = System.Drawing.Color.White
        Me.BtnStocksHistorico.Image = CType(resources.GetObject("BtnStocksHistorico.Image"), System.Drawing.Image)
        Me.BtnStocksHistorico.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnStocksHistorico.Location = New System.Drawing.Point(8, 92)
        Me.BtnStocksHistorico.Name = "BtnStocksHistorico"
        Me.BtnStocksHistorico.Size = New System.Drawing.Size(207, 42)
        Me.BtnStocksHistorico.TabIndex = 30
        Me.BtnStocksHistorico.Text = "Histórico"
        Me.BtnStocksHistorico.UseVisualStyleBackColor = False
        Me.BtnStocksHistorico.Visible = False
        '
        'BtnStocksInventario
        '
        Me.BtnStocksInventario.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BtnStocksInventario.FlatAppearance.BorderSize = 0
        Me.BtnStocksInventario.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnStocksInventario.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnStocksInventario.ForeColor = System.Drawing.Color.White
        Me.BtnStocksInventario.Image = CType(resources.GetObject("BtnStocksInventario.Image"), System.Drawing.Image)
        Me.BtnStocksInventario.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnStocksInventario.Location = New System.Drawing.Point(7, 44)
        Me.BtnStocksInventario.Name = "BtnStocksInventario"
        Me.BtnStocksInventario.Size = New System.Drawing.Size(207, 42)
        Me.BtnStocksInventario.TabIndex = 29
        Me.BtnStocksInventario.Text = "Inventário"
        Me.BtnStocksInventario.UseVisualStyleBackColor = False
        Me.BtnStocksInventario.Visible = False
        '
        'BtnStocksInOut
        '
        Me.BtnStocksInOut.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BtnStocksInOut.FlatAppearance.BorderSize = 0
        Me.BtnStocksInOut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnStocksInOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnStocksInOut.ForeColor = System.Drawing.Color.White
        Me.BtnStocksInOut.Image = CType(resources.GetObject("BtnStocksInOut.Image"), System.Drawing.Image)
        Me.BtnStocksInOut.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnStocksInOut.Location = New System.Drawing.Point(7, 2)
        Me.BtnStocksInOut.Name = "BtnStocksInOut"
        Me.BtnStocksInOut.Size = New System.Drawing.Size(207, 42)
        Me.BtnStocksInOut.TabIndex = 28
        Me.BtnStocksInOut.Text = "Entrada / Saída"
        Me.BtnStocksInOut.UseVisualStyleBackColor = False
        Me.BtnStocksInOut.Visible = False
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.Panel12.Location = New System.Drawing.Point(2, 2)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(4, 43)
        Me.Panel12.TabIndex = 27
        Me.Panel12.Visible = False
        '
        'PnlOutros
        '
        Me.PnlOutros.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PnlOutros.Controls.Add(Me.BtnStocks)
        Me.PnlOutros.Controls.Add(Me.BtnApagarDados)
        Me.PnlOutros.Controls.Add(Me.BtnVendedores)
        Me.PnlOutros.Controls.Add(Me.BtnUnidades)
        Me.PnlOutros.Controls.Add(Me.BtnNutrientes)
        Me.PnlOutros.Controls.Add(Me.BtnIngredientes)
        Me.PnlOutros.Controls.Add(Me.Panel10)
        Me.PnlOutros.Location = New System.Drawing.Point(2, 274)
        Me.PnlOutros.Name = "PnlOutros"
        Me.PnlOutros.Size = New System.Drawing.Size(215, 289)
        Me.PnlOutros.TabIndex = 27
        Me.PnlOutros.Visible = False
        '
        'BtnStocks
        '
        Me.BtnStocks.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BtnStocks.FlatAppearance.BorderSize = 0
        Me.BtnStocks.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnStocks.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnStocks.ForeColor = System.Drawing.Color.White
        Me.BtnStocks.Image = CType(resources.GetObject("BtnStocks.Image"), System.Drawing.Image)
        Me.BtnStocks.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnStocks.Location = New System.Drawing.Point(7, 242)
        Me.BtnStocks.Name = "BtnStocks"
        Me.BtnStocks.Size = New System.Drawing.Size(207, 42)
        Me.BtnStocks.TabIndex = 34
        Me.BtnStocks.Text = "Stocks"
        Me.BtnStocks.UseVisualStyleBackColor = False
        Me.BtnStocks.Visible = False
        '
        'BtnApagarDados
        '
        Me.BtnApagarDados.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BtnApagarDados.FlatAppearance.BorderSize = 0
        Me.BtnApagarDados.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnApagarDados.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnApagarDados.ForeColor = System.Drawing.Color.White
        Me.BtnApagarDados.Image = CType(resources.GetObject("BtnApagarDados.Image"), System.Drawing.Image)
        Me.BtnApagarDados.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnApagarDados.Location = New System.Drawing.Point(7, 194)
        Me.BtnApagarDados.Name = "BtnApagarDados"
        Me.BtnApagarDados.Size = New System.Drawing.Size(207, 42)
        Me.BtnApagarDados.TabIndex = 33
        Me.BtnApagarDados.Text = "Apagar Dados"
        Me.BtnApagarDados.UseVisualStyleBackColor = False
        Me.BtnApagarDados.Visible = False
        '
        'BtnVendedores
        '
        Me.BtnVendedores.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BtnVendedores.FlatAppearance.BorderSize = 0
        Me.BtnVendedores.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnVendedores.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVendedores.ForeColor = System.Drawing.Color.White
        Me.BtnVendedores.Image = CType(resources.GetObject("BtnVendedores.Image"), System.Drawing.Image)
        Me.BtnVendedores.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnVendedores.Location = New System.Drawing.Point(7, 137)
        Me.BtnVendedores.Name = "BtnVendedores"
        Me.BtnVendedores.Size = New System.Drawing.Size(207, 42)
        Me.BtnVendedores.TabIndex = 31
        Me.BtnVendedores.Text = "Vendedores"
        Me.BtnVendedores.UseVisualStyleBackColor = False
        Me.BtnVendedores.Visible = False
        '
        'BtnUnidades
        '
        Me.BtnUnidades.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BtnUnidades.FlatAppearance.BorderSize = 0
        Me.BtnUnidades.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnUnidades.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUnidades.ForeColor = System.Drawing.Color.White
        Me.BtnUnidades.Image = CType(resources.GetObject("BtnUnidades.Image"), System.Drawing.Image)
        Me.BtnUnidades.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnUnidades.Location = New System.Drawing.Point(8, 92)
        Me.BtnUnidades.Name = "BtnUnidades"
        Me.BtnUnidades.Size = New System.Drawing.Size(207, 42)
        Me.BtnUnidades.TabIndex = 30
        Me.BtnUnidades.Text = "Unidades"
        Me.BtnUnidades.UseVisualStyleBackColor = False
        Me.BtnUnidades.Visible = False
        '
        'BtnNutrientes
        '
        Me.BtnNutrientes.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BtnNutrientes.FlatAppearance.BorderSize = 0
        Me.BtnNutrientes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnNutrientes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNutrientes.ForeColor = System.Drawing.Color.White
        Me.BtnNutrientes.Image = CType(resources.GetObject("BtnNutrientes.Image"), System.Drawing.Image)
        Me.BtnNutrientes.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnNutrientes.Location = New System.Drawing.Point(7, 44)
        Me.BtnNutrientes.Name = "BtnNutrientes"
        Me.BtnNutrientes.Size = New System.Drawing.Size(207, 42)
        Me.BtnNutrientes.TabIndex = 29
        Me.BtnNutrientes.Text = "Nutrientes"
        Me.BtnNutrientes.UseVisualStyleBackColor = False
        Me.BtnNutrientes.Visible = False
        '
        'BtnIngredientes
        '
        Me.BtnIngredientes.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BtnIngredientes.FlatAppearance.BorderSize = 0
        Me.BtnIngredientes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnIngredientes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnIngredientes.ForeColor = System.Drawing.Color.White
        Me.BtnIngredientes.Image = CType(resources.GetObject("BtnIngredientes.Image"), System.Drawing.Image)
        Me.BtnIngredientes.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnIngredientes.Location = New System.Drawing.Point(7, 2)
        Me.BtnIngredientes.Name = "BtnIngredientes"
        Me.BtnIngredientes.Size = New System.Drawing.Size(207, 42)
        Me.BtnIngredientes.TabIndex = 28
        Me.BtnIngredientes.Text = "Ingredientes"
        Me.BtnIngredientes.UseVisualStyleBackColor = False
        Me.BtnIngredientes.Visible = False
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.Panel10.Location = New System.Drawing.Point(2, 2)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(4, 43)
        Me.Panel10.TabIndex = 27
        Me.Panel10.Visible = False
        '
        'PnlArtigos
        '
        Me.PnlArtigos.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PnlArtigos.Controls.Add(Me.PnlFamilias)
        Me.PnlArtigos.Controls.Add(Me.BtnPCMV)
        Me.PnlArtigos.Controls.Add(Me.BtnPrecoDetalhe)
        Me.PnlArtigos.Controls.Add(Me.BtnTeclas)
        Me.PnlArtigos.Controls.Add(Me.BtnPCMC)
        Me.PnlArtigos.Controls.Add(Me.BtnArtigosOp)
        Me.PnlArtigos.Controls.Add(Me.Panel2)
        Me.PnlArtigos.Controls.Add(Me.BtnPreco)
        Me.PnlArtigos.Location = New System.Drawing.Point(2, 93)
        Me.PnlArtigos.Name = "PnlArtigos"
        Me.PnlArtigos.Size = New System.Drawing.Size(257, 289)
        Me.PnlArtigos.TabIndex = 26
        Me.PnlArtigos.Visible = False
        '
        'PnlFamilias
        '
        Me.PnlFamilias.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PnlFamilias.Controls.Add(Me.BtnFamAtalhoArt)
        Me.PnlFamilias.Controls.Add(Me.BtnFamTeclas)
        Me.PnlFamilias.Controls.Add(Me.BtnFamiliasOp)
        Me.PnlFamilias.Controls.Add(Me.Panel11)
        Me.PnlFamilias.Location = New System.Drawing.Point(0, 142)
        Me.PnlFamilias.Name = "PnlFamilias"
        Me.PnlFamilias.Size = New System.Drawing.Size(215, 135)
        Me.PnlFamilias.TabIndex = 28
        Me.PnlFamilias.Visible = False
        '
        'BtnFamAtalhoArt
        '
        Me.BtnFamAtalhoArt.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BtnFamAtalhoArt.FlatAppearance.BorderSize = 0
        Me.BtnFamAtalhoArt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnFamAtalhoArt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFamAtalhoArt.ForeColor = System.Drawing.Color.White
        Me.BtnFamAtalhoArt.Image = CType(resources.GetObject("BtnFamAtalhoArt.Image"), System.Drawing.Image)
        Me.BtnFamAtalhoArt.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnFamAtalhoArt.Location = New System.Drawing.Point(7, 92)
        Me.BtnFamAtalhoArt.Name = "BtnFamAtalhoArt"
        Me.BtnFamAtalhoArt.Size = New System.Drawing.Size(207, 42)
        Me.BtnFamAtalhoArt.TabIndex = 30
        Me.BtnFamAtalhoArt.Text = "Atalho Artigo"
        Me.BtnFamAtalhoArt.UseVisualStyleBackColor = False
        Me.BtnFamAtalhoArt.Visible = False
        '
        'BtnFamTeclas
        '
        Me.BtnFamTeclas.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BtnFamTeclas.FlatAppearance.BorderSize = 0
        Me.BtnFamTeclas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnFamTeclas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFamTeclas.ForeColor = System.Drawing.Color.White
        Me.BtnFamTeclas.Image = CType(resources.GetObject("BtnFamTeclas.Image"), System.Drawing.Image)
        Me.BtnFamTeclas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnFamTeclas.Location = New System.Drawing.Point(7, 44)
        Me.BtnFamTeclas.Name = "BtnFamTeclas"
        Me.BtnFamTeclas.Size = New System.Drawing.Size(207, 42)
        Me.BtnFamTeclas.TabIndex = 29
        Me.BtnFamTeclas.Text = "Teclas"
        Me.BtnFamTeclas.UseVisualStyleBackColor = False
        Me.BtnFamTeclas.Visible = False
        '
        'BtnFamiliasOp
        '
        Me.BtnFamiliasOp.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BtnFamiliasOp.FlatAppearance.BorderSize = 0
        Me.BtnFamiliasOp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnFamiliasOp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFamiliasOp.ForeColor = System.Drawing.Color.White
        Me.BtnFamiliasOp.Image = CType(resources.GetObject("BtnFamiliasOp.Image"), System.Drawing.Image)
        Me.BtnFamiliasOp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnFamiliasOp.Location = New System.Drawing.Point(7, 2)
        Me.BtnFamiliasOp.Name = "BtnFamiliasOp"
        Me.BtnFamiliasOp.Size = New System.Drawing.Size(207, 42)
        Me.BtnFamiliasOp.TabIndex = 28
        Me.BtnFamiliasOp.Text = "Famílias"
        Me.BtnFamiliasOp.UseVisualStyleBackColor = False
        Me.BtnFamiliasOp.Visible = False
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.Panel11.Location = New System.Drawing.Point(2, 2)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(4, 43)
        Me.Panel11.TabIndex = 27
        Me.Panel11.Visible = False
        '
        'BtnPCMV
        '
        Me.BtnPCMV.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BtnPCMV.FlatAppearance.BorderSize = 0
        Me.BtnPCMV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPCMV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPCMV.ForeColor = System.Drawing.Color.White
        Me.BtnPCMV.Image = CType(resources.GetObject("BtnPCMV.Image"), System.Drawing.Image)
        Me.BtnPCMV.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnPCMV.Location = New System.Drawing.Point(7, 195)
        Me.BtnPCMV.Name = "BtnPCMV"
        Me.BtnPCMV.Size = New System.Drawing.Size(292, 42)
        Me.BtnPCMV.TabIndex = 32
        Me.BtnPCMV.Text = "Preço Custo / Margem Venda"
        Me.BtnPCMV.UseVisualStyleBackColor = False
        Me.BtnPCMV.Visible = False
        '
        'BtnPrecoDetalhe
        '
        Me.BtnPrecoDetalhe.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BtnPrecoDetalhe.FlatAppearance.BorderSize = 0
        Me.BtnPrecoDetalhe.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPrecoDetalhe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrecoDetalhe.ForeColor = System.Drawing.Color.White
        Me.BtnPrecoDetalhe.Image = CType(resources.GetObject("BtnPrecoDetalhe.Image"), System.Drawing.Image)
        Me.BtnPrecoDetalhe.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnPrecoDetalhe.Location = New System.Drawing.Point(7, 99)
        Me.BtnPrecoDetalhe.Name = "BtnPrecoDetalhe"
        Me.BtnPrecoDetalhe.Size = New System.Drawing.Size(292, 42)
        Me.BtnPrecoDetalhe.TabIndex = 31
        Me.BtnPrecoDetalhe.Text = "Preço por Posto Detalhado"
        Me.BtnPrecoDetalhe.UseVisualStyleBackColor = False
        Me.BtnPrecoDetalhe.Visible = False
        '
        'BtnTeclas
        '
        Me.BtnTeclas.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BtnTeclas.FlatAppearance.BorderSize = 0
        Me.BtnTeclas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnTeclas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnTeclas.ForeColor = System.Drawing.Color.White
        Me.BtnTeclas.Image = CType(resources.GetObject("BtnTeclas.Image"), System.Drawing.Image)
        Me.BtnTeclas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnTeclas.Location = New System.Drawing.Point(7, 243)
        Me.BtnTeclas.Name = "BtnTeclas"
        Me.BtnTeclas.Size = New System.Drawing.Size(247, 42)
        Me.BtnTeclas.TabIndex = 30
        Me.BtnTeclas.Text = "Teclas"
        Me.BtnTeclas.UseVisualStyleBackColor = False
        Me.BtnTeclas.Visible = False
        '
        'BtnPCMC
        '
        Me.BtnPCMC.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BtnPCMC.FlatAppearance.BorderSize = 0
        Me.BtnPCMC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPCMC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPCMC.ForeColor = System.Drawing.Color.White
        Me.BtnPCMC.Image = CType(resources.GetObject("BtnPCMC.Image"), System.Drawing.Image)
        Me.BtnPCMC.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnPCMC.Location = New System.Drawing.Point(7, 147)
        Me.BtnPCMC.Name = "BtnPCMC"
        Me.BtnPCMC.Size = New System.Drawing.Size(292, 42)
        Me.BtnPCMC.TabIndex = 29
        Me.BtnPCMC.Text = "Preço Custo / Margem Compra"
        Me.BtnPCMC.UseVisualStyleBackColor = False
        Me.BtnPCMC.Visible = False
        '
        'BtnArtigosOp
        '
        Me.BtnArtigosOp.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BtnArtigosOp.FlatAppearance.BorderSize = 0
        Me.BtnArtigosOp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnArtigosOp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnArtigosOp.ForeColor = System.Drawing.Color.White
        Me.BtnArtigosOp.Image = CType(resources.GetObject("BtnArtigosOp.Image"), System.Drawing.Image)
        Me.BtnArtigosOp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnArtigosOp.Location = New System.Drawing.Point(7, 2)
        Me.BtnArtigosOp.Name = "BtnArtigosOp"
        Me.BtnArtigosOp.Size = New System.Drawing.Size(247, 42)
        Me.BtnArtigosOp.TabIndex = 28
        Me.BtnArtigosOp.Text = "Artigos"
        Me.BtnArtigosOp.UseVisualStyleBackColor = False
        Me.BtnArtigosOp.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.Panel2.Location = New System.Drawing.Point(2, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(4, 43)
        Me.Panel2.TabIndex = 27
        Me.Panel2.Visible = False
        '
        'BtnPreco
        '
        Me.BtnPreco.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BtnPreco.FlatAppearance.BorderSize = 0
        Me.BtnPreco.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPreco.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreco.ForeColor = System.Drawing.Color.White
        Me.BtnPreco.Image = CType(resources.GetObject("BtnPreco.Image"), System.Drawing.Image)
        Me.BtnPreco.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnPreco.Location = New System.Drawing.Point(7, 51)
        Me.BtnPreco.Name = "BtnPreco"
        Me.BtnPreco.Size = New System.Drawing.Size(249, 42)
        Me.BtnPreco.TabIndex = 25
        Me.BtnPreco.Text = "Preço por Posto"
        Me.BtnPreco.UseVisualStyleBackColor = False
        Me.BtnPreco.Visible = False
        '
        'IconSystemTray
        '
        Me.IconSystemTray.Icon = CType(resources.GetObject("IconSystemTray.Icon"), System.Drawing.Icon)
        Me.IconSystemTray.Text = "CYRELIN"
        Me.IconSystemTray.Visible = True
        '
        'TimerRelogio
        '
        Me.TimerRelogio.Enabled = True
        '
        'TimerTextoRolante
        '
        Me.TimerTextoRolante.Enabled = True
        Me.TimerTextoRolante.Interval = 20
        '
        'FrmPrincipal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1350, 744)
        Me.Controls.Add(Me.PnlGlobal)
        Me.Controls.Add(Me.PnlSuperiorOp)
        Me.Controls.Add(Me.PnlSuperior)
        Me.Controls.Add(Me.PnlStatus)
        Me.Controls.Add(Me.PnlEsquerdo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmPrincipal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CYRELIN"
        Me.PnlEsquerdo.ResumeLayout(False)
        CType(Me.PBFoto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLicenca.ResumeLayout(False)
        CType(Me.PBRelogio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBTerminarSessao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlStatus.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        CType(Me.PBEmpresas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBUtilizadores, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlSuperior.ResumeLayout(False)
        CType(Me.PBFrente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMaximizar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBFechar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMinimizar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRestaurar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlSuperiorOp.ResumeLayout(False)
        CType(Me.PBConfiguracoes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBSobre, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlGlobal.ResumeLayout(False)
        Me.PnlStocks.ResumeLayout(False)
        Me.PnlOutros.ResumeLayout(False)
        Me.PnlArtigos.ResumeLayout(False)
        Me.PnlFamilias.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
