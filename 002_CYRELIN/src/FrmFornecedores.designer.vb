Partial Class FrmFornecedores
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmFornecedores))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PnlSuperior = New System.Windows.Forms.Panel()
        Me.PBClose = New System.Windows.Forms.PictureBox()
        Me.lblFornecedores = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DGVFornecedores = New System.Windows.Forms.DataGridView()
        Me.Codigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodEmpresa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Enviar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nome2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Morada = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Localidade = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodPostal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Concelho = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Profissao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Obs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Telemovel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Contribuinte = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Telefone = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Fax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Email = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Num_cond_pag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cond_pag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Prazo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Desconto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Saldo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Plafond = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Des_Classe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Linha_precos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Codprod1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Codprod2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Codprod3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Num_Classe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Valor_cartao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Desativo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Exportado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Iva_caixa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Flg_rec_equi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Num_isencao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Flg_isencao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sel_aux = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Debit_limit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sem_credito = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Anonimo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.d_ini = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodPais = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PnlInferiorEsq = New System.Windows.Forms.Panel()
        Me.PnlSuperiorBlack = New System.Windows.Forms.Panel()
        Me.LblContador = New System.Windows.Forms.Label()
        Me.PBApagarProcura = New System.Windows.Forms.PictureBox()
        Me.LblProcurar = New System.Windows.Forms.Label()
        Me.TxtProcurar = New System.Windows.Forms.TextBox()
        Me.PnlDados = New System.Windows.Forms.Panel()
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar()
        Me.BtnCalendario = New System.Windows.Forms.Button()
        Me.TxtEmpresa = New System.Windows.Forms.TextBox()
        Me.TxtData = New System.Windows.Forms.TextBox()
        Me.TxtSaldo = New System.Windows.Forms.TextBox()
        Me.LblSaldo = New System.Windows.Forms.Label()
        Me.TxtDesconto = New System.Windows.Forms.TextBox()
        Me.LblDesconto = New System.Windows.Forms.Label()
        Me.TxtPrazo = New System.Windows.Forms.TextBox()
        Me.LblPrazo = New System.Windows.Forms.Label()
        Me.TxtDesc2 = New System.Windows.Forms.TextBox()
        Me.TxtCondPaga = New System.Windows.Forms.TextBox()
        Me.LblDesc2 = New System.Windows.Forms.Label()
        Me.LblCPaga = New System.Windows.Forms.Label()
        Me.TxtFax = New System.Windows.Forms.TextBox()
        Me.LblFax = New System.Windows.Forms.Label()
        Me.LblData = New System.Windows.Forms.Label()
        Me.TxtEmail = New System.Windows.Forms.TextBox()
        Me.TxtObs = New System.Windows.Forms.TextBox()
        Me.LblEmail = New System.Windows.Forms.Label()
        Me.LblObs = New System.Windows.Forms.Label()
        Me.TxtTlm = New System.Windows.Forms.TextBox()
        Me.TxtNIF = New System.Windows.Forms.TextBox()
        Me.LblTelemovel = New System.Windows.Forms.Label()
        Me.LblNif = New System.Windows.Forms.Label()
        Me.TxtTelefone = New System.Windows.Forms.TextBox()
        Me.LblTelefone = New System.Windows.Forms.Label()
        Me.LblNome2 = New System.Windows.Forms.Label()
        Me.ChkDesativo = New System.Windows.Forms.CheckBox()
        Me.TxtSitio = New System.Windows.Forms.TextBox()
        Me.TxtCodPostal = New System.Windows.Forms.TextBox()
        Me.LblSitio = New System.Windows.Forms.Label()
        Me.TxtLocalidade = New System.Windows.Forms.TextBox()
        Me.LblCodPostal = New System.Windows.Forms.Label()
        Me.TxtMorada = New System.Windows.Forms.TextBox()
        Me.LblLocalidade = New System.Windows.Forms.Label()
        Me.TxtNome2 = New System.Windows.Forms.TextBox()
        Me.LblMorada = New System.Windows.Forms.Label()
        Me.ChkEnviar = New System.Windows.Forms.CheckBox()
        Me.TxtNome = New System.Windows.Forms.TextBox()
        Me.TxtCodigo = New System.Windows.Forms.TextBox()
        Me.LblNome = New System.Windows.Forms.Label()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.PnlInferiorDir = New System.Windows.Forms.Panel()
        Me.PBReceber = New System.Windows.Forms.PictureBox()
        Me.PBEnviar = New System.Windows.Forms.PictureBox()
        Me.PBEliminar = New System.Windows.Forms.PictureBox()
        Me.PBGuardar = New System.Windows.Forms.PictureBox()
        Me.PBAdicionar = New System.Windows.Forms.PictureBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesselecionarTodosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PnlSuperior.SuspendLayout()
        CType(Me.PBClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.DGVFornecedores, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlSuperiorBlack.SuspendLayout()
        CType(Me.PBApagarProcura, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlDados.SuspendLayout()
        Me.PnlInferiorDir.SuspendLayout()
        CType(Me.PBReceber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEnviar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBAdicionar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PnlSuperior
        '
        Me.PnlSuperior.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.PnlSuperior.Controls.Add(Me.PBClose)
        Me.PnlSuperior.Controls.Add(Me.lblFornecedores)
        Me.PnlSuperior.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperior.Location = New System.Drawing.Point(0, 0)
        Me.PnlSuperior.Name = "PnlSuperior"
        Me.PnlSuperior.Size = New System.Drawing.Size(1115, 38)
        Me.PnlSuperior.TabIndex = 82
        '
        'PBClose
        '
        Me.PBClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBClose.Image = CType(resources.GetObject("PBClose.Image"), System.Drawing.Image)
        Me.PBClose.Location = New System.Drawing.Point(1073, 3)
        Me.PBClose.Name = "PBClose"
        Me.PBClose.Size = New System.Drawing.Size(30, 30)
        Me.PBClose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBClose.TabIndex = 18
        Me.PBClose.TabStop = False
        '
        'lblFornecedores
        '
        Me.lblFornecedores.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFornecedores.ForeColor = System.Drawing.Color.White
        Me.lblFornecedores.Location = New System.Drawing.Point(12, 3)
        Me.lblFornecedores.Name = "lblFornecedores"
        Me.lblFornecedores.Size = New System.Drawing.Size(453, 30)
        Me.lblFornecedores.TabIndex = 4
        Me.lblFornecedores.Text = "FORNECEDORES"
        Me.lblFornecedores.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.DGVFornecedores)
        Me.Panel1.Controls.Add(Me.PnlInferiorEsq)
        Me.Panel1.Controls.Add(Me.PnlSuperiorBlack)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 38)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(546, 479)
        Me.Panel1.TabIndex = 83
        '
        'DGVFornecedores
        '
        Me.DGVFornecedores.AllowUserToAddRows = False
        Me.DGVFornecedores.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGVFornecedores.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGVFornecedores.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGVFornecedores.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DGVFornecedores.BackgroundColor = System.Drawing.Color.White
        Me.DGVFornecedores.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVFornecedores.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGVFornecedores.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVFornecedores.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Codigo, Me.CodEmpresa, Me.Nome, Me.Enviar, Me.Nome2, Me.Morada, Me.Localidade, Me.CodPostal, Me.Concelho, Me.Profissao, Me.Obs, Me.Telemovel, Me.Contribuinte, Me.Telefone, Me.Fax, Me.Email, Me.Num_cond_pag, Me.Cond_pag, Me.Prazo, Me.Desconto, Me.Saldo, Me.Plafond, Me.Des_Classe, Me.Linha_precos, Me.Codprod1, Me.Codprod2, Me.Codprod3, Me.Num_Classe, Me.Valor_cartao, Me.Desativo, Me.Exportado, Me.Iva_caixa, Me.Flg_rec_equi, Me.Num_isencao, Me.Flg_isencao, Me.Sel_aux, Me.Debit_limit, Me.Sem_credito, Me.Anonimo, Me.d_ini, Me.CodPais})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVFornecedores.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGVFornecedores.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVFornecedores.GridColor = System.Drawing.Color.White
        Me.DGVFornecedores.Location = New System.Drawing.Point(0, 57)
        Me.DGVFornecedores.Name = "DGVFornecedores"
        Me.DGVFornecedores.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVFornecedores.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DGVFornecedores.RowHeadersVisible = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DGVFornecedores.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DGVFornecedores.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVFornecedores.Size = New System.Drawing.Size(546, 377)
        Me.DGVFornecedores.TabIndex = 87
        '
        'Codigo
        '
        Me.Codigo.DataPropertyName = "Codigo"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Codigo.DefaultCellStyle = DataGridViewCellStyle6
        Me.Codigo.FillWeight = 31.51955!
        Me.Codigo.HeaderText = "Código"
        Me.Codigo.Name = "Codigo"
        Me.Codigo.ReadOnly = True
        '
        'CodEmpresa
        '
        Me.CodEmpresa.DataPropertyName = "CodEmpresa"
        Me.CodEmpresa.HeaderText = "CodEmpresa"
        Me.CodEmpresa.Name = "CodEmpresa"
        Me.CodEmpresa.ReadOnly = True
        Me.CodEmpresa.Visible = False
        '
        'Nome
        '
        Me.Nome.DataPropertyName = "Nome"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nome.DefaultCellStyle = DataGridViewCellStyle7
        Me.Nome.FillWeight = 162.6515!
        Me.Nome.HeaderText = "Descrição"
        Me.Nome.Name = "Nome"
        Me.Nome.ReadOnly = True
        '
        'Enviar
        '
        Me.Enviar.DataPropertyName = "Enviar"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Enviar.DefaultCellStyle = DataGridViewCellStyle8
        Me.Enviar.FillWeight = 28.22253!
        Me.Enviar.HeaderText = "Enviar"
        Me.Enviar.Name = "Enviar"
        Me.Enviar.ReadOnly = True
        '
        'Nome2
        '
        Me.Nome2.DataPropertyName = "Nome2"
        Me.Nome2.HeaderText = "Nome 2"
        Me.Nome2.Name = "Nome2"
        Me.Nome2.ReadOnly = True
        Me.Nome2.Visible = False
        '
        'Morada
        '
        Me.Morada.DataPropertyName = "Morada"
        Me.Morada.HeaderText = "Morada"
        Me.Morada.Name = "Morada"
        Me.Morada.ReadOnly = True
        Me.Morada.Visible = False
        '
        'Localidade
        '
        Me.Localidade.DataPropertyName = "Localidade"
        Me.Localidade.HeaderText = "Localidade"
        Me.Localidade.Name = "Localidade"
        Me.Localidade.ReadOnly = True
        Me.Localidade.Visible = False
        '
        'CodPostal
        '
        Me.CodPostal.DataPropertyName = "CodPostal"
        Me.CodPostal.HeaderText = "CodPostal"
        Me.CodPostal.Name = "CodPostal"
        Me.CodPostal.ReadOnly = True
        Me.CodPostal.Visible = False
        '
        'Concelho
        '
        Me.Concelho.DataPropertyName = "Concelho"
        Me.Concelho.HeaderText = "Concelho"
        Me.Concelho.Name = "Concelho"
        Me.Concelho.ReadOnly = True
        Me.Concelho.Visible = False
        '
        'Profissao
        '
        Me.Profissao.DataPropertyName = "Profissao"
        Me.Profissao.HeaderText = "Profissao"
        Me.Profissao.Name = "Profissao"
        Me.Profissao.ReadOnly = True
        Me.Profissao.Visible = False
        '
        'Obs
        '
        Me.Obs.DataPropertyName = "Obs"
        Me.Obs.HeaderText = "Obs"
        Me.Obs.Name = "Obs"
        Me.Obs.ReadOnly = True
        Me.Obs.Visible = False
        '
        'Telemovel
        '
        Me.Telemovel.DataPropertyName = "Telemovel"
        Me.Telemovel.HeaderText = "Telemovel"
        Me.Telemovel.Name = "Telemovel"
        Me.Telemovel.ReadOnly = True
        Me.Telemovel.Visible = False
        '
        'Contribuinte
        '
        Me.Contribuinte.DataPropertyName = "Contribuinte"
        Me.Contribuinte.HeaderText = "Contribuinte"
        Me.Contribuinte.Name = "Contribuinte"
        Me.Contribuinte.ReadOnly = True
        Me.Contribuinte.Visible = False
        '
        'Telefone
        '
        Me.Telefone.DataPropertyName = "Telefone"
        Me.Telefone.HeaderText = "Telefone"
        Me.Telefone.Name = "Telefone"
        Me.Telefone.ReadOnly = True
        Me.Telefone.Visible = False
        '
        'Fax
        '
        Me.Fax.DataPropertyName = "Fax"
        Me.Fax.HeaderText = "Fax"
        Me.Fax.Name = "Fax"
        Me.Fax.ReadOnly = True
        Me.Fax.Visible = False
        '
        'Email
        '
        Me.Email.DataPropertyName = "Email"
        Me.Email.HeaderText = "Email"
        Me.Email.Name = "Email"
        Me.Email.ReadOnly = True
        Me.Email.Visible = False
        '
        'Num_cond_pag
        '
        Me.Num_cond_pag.DataPropertyName = "Num_cond_pag"
        Me.Num_cond_pag.HeaderText = "Num_cond_pag"
        Me.Num_cond_pag.Name = "Num_cond_pag"
        Me.Num_cond_pag.ReadOnly = True
        Me.Num_cond_pag.Visible = False
        '
        'Cond_pag
        '
        Me.Cond_pag.DataPropertyName = "Cond_pag"
        Me.Cond_pag.HeaderText = "Cond_pag"
        Me.Cond_pag.Name = "Cond_pag"
        Me.Cond_pag.ReadOnly = True
        Me.Cond_pag.Visible = False
        '
        'Prazo
        '
        Me.Prazo.DataPropertyName = "Prazo"
        Me.Prazo.HeaderText = "Prazo"
        Me.Prazo.Name = "Prazo"
        Me.Prazo.ReadOnly = True
        Me.Prazo.Visible = False
        '
        'Desconto
        '
        Me.Desconto.DataPropertyName = "Desconto"
        Me.Desconto.HeaderText = "Desconto"
        Me.Desconto.Name = "Desconto"
        Me.Desconto.ReadOnly = True
        Me.Desconto.Visible = False
        '
        'Saldo
        '
        Me.Saldo.DataPropertyName = "Saldo"
        Me.Saldo.HeaderText = "Saldo"
        Me.Saldo.Name = "Saldo"
        Me.Saldo.ReadOnly = True
        Me.Saldo.Visible = False
        '
        'Plafond
        '
        Me.Plafond.DataPropertyName = "Plafond"
        Me.Plafond.HeaderText = "Plafond"
        Me.Plafond.Name = "Plafond"
        Me.Plafond.ReadOnly = True
        Me.Plafond.Visible = False
        '
        'Des_Classe
        '
        Me.Des_Classe.DataPropertyName = "Des_Classe"
        Me.Des_Classe.HeaderText = "Des_Classe"
        Me.Des_Classe.Name = "Des_Classe"
        Me.Des_Classe.ReadOnly = True
        Me.Des_Classe.Visible = False
        '
        'Linha_precos
        '
        Me.Linha_precos.DataPropertyName = "Linha_precos"
        Me.Linha_precos.HeaderText = "Linha_precos"
        Me.Linha_precos.Name = "Linha_precos"
        Me.Linha_precos.ReadOnly = True
        Me.Linha_precos.Visible = False
        '
        'Codprod1
        '
        Me.Codprod1.DataPropertyName = "Codprod1"
        Me.Codprod1.HeaderText = "Codprod1"
        Me.Codprod1.Name = "Codprod1"
        Me.Codprod1.ReadOnly = True
        Me.Codprod1.Visible = False
        '
        'Codprod2
        '
        Me.Codprod2.DataPropertyName = "Codprod2"
        Me.Codprod2.HeaderText = "Codprod2"
        Me.Codprod2.Name = "Codprod2"
        Me.Codprod2.ReadOnly = True
        Me.Codprod2.Visible = False
        '
        'Codprod3
        '
        Me.Codprod3.DataPropertyName = "Codprod3"
        Me.Codprod3.HeaderText = "Codprod3"
        Me.Codprod3.Name = "Codprod3"
        Me.Codprod3.ReadOnly = True
        Me.Codprod3.Visible = False
        '
        'Num_Classe
        '
        Me.Num_Classe.DataPropertyName = "Num_Classe"
        Me.Num_Classe.HeaderText = "Num_Classe"
        Me.Num_Classe.Name = "Num_Classe"
        Me.Num_Classe.ReadOnly = True
        Me.Num_Classe.Visible = False
        '
        'Valor_cartao
        '
        Me.Valor_cartao.DataPropertyName = "Valor_cartao"
        Me.Valor_cartao.HeaderText = "Valor_cartao"
        Me.Valor_cartao.Name = "Valor_cartao"
        Me.Valor_cartao.ReadOnly = True
        Me.Valor_cartao.Visible = False
        '
        'Desativo
        '
        Me.Desativo.DataPropertyName = "Desativo"
        Me.Desativo.HeaderText = "Desativo"
        Me.Desativo.Name = "Desativo"
        Me.Desativo.ReadOnly = True
        Me.Desativo.Visible = False
        '
        'Exportado
        '
        Me.Exportado.DataPropertyName = "Exportado"
        Me.Exportado.HeaderText = "Exportado"
        Me.Exportado.Name = "Exportado"
        Me.Exportado.ReadOnly = True
        Me.Exportado.Visible = False
        '
        'Iva_caixa
        '
        Me.Iva_caixa.DataPropertyName = "Iva_caixa"
        Me.Iva_caixa.HeaderText = "Iva_caixa"
        Me.Iva_caixa.Name = "Iva_caixa"
        Me.Iva_caixa.ReadOnly = True
        Me.Iva_caixa.Visible = False
        '
        'Flg_rec_equi
        '
        Me.Flg_rec_equi.DataPropertyName = "Flg_rec_equi"
        Me.Flg_rec_equi.HeaderText = "Flg_rec_equi"
        Me.Flg_rec_equi.Name = "Flg_rec_equi"
        Me.Flg_rec_equi.ReadOnly = True
        Me.Flg_rec_equi.Visible = False
        '
        'Num_isencao
        '
        Me.Num_isencao.DataPropertyName = "Num_isencao"
        Me.Num_isencao.HeaderText = "Num_isencao"
        Me.Num_isencao.Name = "Num_isencao"
        Me.Num_isencao.ReadOnly = True
        Me.Num_isencao.Visible = False
        '
        'Flg_isencao
        '
        Me.Flg_isencao.DataPropertyName = "Flg_isencao"
        Me.Flg_isencao.HeaderText = "Flg_isencao"
        Me.Flg_isencao.Name = "Flg_isencao"
        Me.Flg_isencao.ReadOnly = True
        Me.Flg_isencao.Visible = False
        '
        'Sel_aux
        '
        Me.Sel_aux.DataPropertyName = "Sel_aux"
        Me.Sel_aux.HeaderText = "Sel_aux"
        Me.Sel_aux.Name = "Sel_aux"
        Me.Sel_aux.ReadOnly = True
        Me.Sel_aux.Visible = False
        '
        'Debit_limit
        '
        Me.Debit_limit.DataPropertyName = "Debit_limit"
        Me.Debit_limit.HeaderText = "Debit_limit"
        Me.Debit_limit.Name = "Debit_limit"
        Me.Debit_limit.ReadOnly = True
        Me.Debit_limit.Visible = False
        '
        'Sem_credito
        '
        Me.Sem_credito.DataPropertyName = "Sem_credito"
        Me.Sem_credito.HeaderText = "Sem_credito"
        Me.Sem_credito.Name = "Sem_credito"
        Me.Sem_credito.ReadOnly = True
        Me.Sem_credito.Visible = False
        '
        'Anonimo
        '
        Me.Anonimo.DataPropertyName = "Anonimo"
        Me.Anonimo.HeaderText = "Anonimo"
        Me.Anonimo.Name = "Anonimo"
        Me.Anonimo.ReadOnly = True
        Me.Anonimo.Visible = False
        '
        'd_ini
        '
        Me.d_ini.DataPropertyName = "d_ini"
        Me.d_ini.HeaderText = "Data"
        Me.d_ini.Name = "d_ini"
        Me.d_ini.ReadOnly = True
        Me.d_ini.Visible = False
        '
        'CodPais
        '
        Me.CodPais.DataPropertyName = "CodPais"
        Me.CodPais.HeaderText = "CodPais"
        Me.CodPais.Name = "CodPais"
        Me.CodPais.ReadOnly = True
        Me.CodPais.Visible = False
        '
        'PnlInferiorEsq
        '
        Me.PnlInferiorEsq.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PnlInferiorEsq.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlInferiorEsq.Location = New System.Drawing.Point(0, 434)
        Me.PnlInferiorEsq.Name = "PnlInferiorEsq"
        Me.PnlInferiorEsq.Size = New System.Drawing.Size(546, 45)
        Me.PnlInferiorEsq.TabIndex = 88
        '
        'PnlSuperiorBlack
        '
        Me.PnlSuperiorBlack.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PnlSuperiorBlack.Controls.Add(Me.LblContador)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBApagarProcura)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblProcurar)
        Me.PnlSuperiorBlack.Controls.Add(Me.TxtProcurar)
        Me.PnlSuperiorBlack.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperiorBlack.Location = New System.Drawing.Point(0, 0)
        Me.PnlSuperiorBlack.Name = "PnlSuperiorBlack"
        Me.PnlSuperiorBlack.Size = New System.Drawing.Size(546, 57)
        Me.PnlSuperiorBlack.TabIndex = 86
        '
        'LblContador
        '
        Me.LblContador.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblContador.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblContador.ForeColor = System.Drawing.Color.White
        Me.LblContador.Location = New System.Drawing.Point(472, 24)
        Me.LblContador.Name = "LblContador"
        Me.LblContador.Size = New System.Drawing.Size(71, 23)
        Me.LblContador.TabIndex = 82
        Me.LblContador.Text = "0000000000"
        Me.LblContador.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PBApagarProcura
        '
        Me.PBApagarProcura.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBApagarProcura.Image = CType(resources.GetObject("PBApagarProcura.Image"), System.Drawing.Image)
        Me.PBApagarProcura.Location = New System.Drawing.Point(172, 28)
        Me.PBApagarProcura.Name = "PBApagarProcura"
        Me.PBApagarProcura.Size = New System.Drawing.Size(26, 22)
        Me.PBApagarProcura.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBApagarProcura.TabIndex = 84
        Me.PBApagarProcura.TabStop = False
        '
        'LblProcurar
        '
        Me.LblProcurar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblProcurar.ForeColor = System.Drawing.Color.White
        Me.LblProcurar.Location = New System.Drawing.Point(12, 8)
        Me.LblProcurar.Name = "LblProcurar"
        Me.LblProcurar.Size = New System.Drawing.Size(109, 17)
        Me.LblProcurar.TabIndex = 83
        Me.LblProcurar.Text = "Procurar"
        '
        'TxtProcurar
        '
        Me.TxtProcurar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtProcurar.Location = New System.Drawing.Point(12, 28)
        Me.TxtProcurar.MaxLength = 30
        Me.TxtProcurar.Name = "TxtProcurar"
        Me.TxtProcurar.Size = New System.Drawing.Size(160, 22)
        Me.TxtProcurar.TabIndex = 82
        '
        'PnlDados
        '
        Me.PnlDados.BackColor = System.Drawing.Color.White
        Me.PnlDados.Controls.Add(Me.MonthCalendar1)
        Me.PnlDados.Controls.Add(Me.BtnCalendario)
        Me.PnlDados.Controls.Add(Me.TxtEmpresa)
        Me.PnlDados.Controls.Add(Me.TxtData)
        Me.PnlDados.Controls.Add(Me.TxtSaldo)
        Me.PnlDados.Controls.Add(Me.LblSaldo)
        Me.PnlDados.Controls.Add(Me.TxtDesconto)
        Me.PnlDados.Controls.Add(Me.LblDesconto)
        Me.PnlDados.Controls.Add(Me.TxtPrazo)
        Me.PnlDados.Controls.Add(Me.LblPrazo)
        Me.PnlDados.Controls.Add(Me.TxtDesc2)
        Me.PnlDados.Controls.Add(Me.TxtCondPaga)
        Me.PnlDados.Controls.Add(Me.LblDesc2)
        Me.PnlDados.Controls.Add(Me.LblCPaga)
        Me.PnlDados.Controls.Add(Me.TxtFax)
        Me.PnlDados.Controls.Add(Me.LblFax)
        Me.PnlDados.Controls.Add(Me.LblData)
        Me.PnlDados.Controls.Add(Me.TxtEmail)
        Me.PnlDados.Controls.Add(Me.TxtObs)
        Me.PnlDados.Controls.Add(Me.LblEmail)
        Me.PnlDados.Controls.Add(Me.LblObs)
        Me.PnlDados.Controls.Add(Me.TxtTlm)
        Me.PnlDados.Controls.Add(Me.TxtNIF)
        Me.PnlDados.Controls.Add(Me.LblTelemovel)
        Me.PnlDados.Controls.Add(Me.LblNif)
        Me.PnlDados.Controls.Add(Me.TxtTelefone)
        Me.PnlDados.Controls.Add(Me.LblTelefone)
        Me.PnlDados.Controls.Add(Me.LblNome2)
        Me.PnlDados.Controls.Add(Me.ChkDesativo)
        Me.PnlDados.Controls.Add(Me.TxtSitio)
        Me.PnlDados.Controls.Add(Me.TxtCodPostal)
        Me.PnlDados.Controls.Add(Me.LblSitio)
        Me.PnlDados.Controls.Add(Me.TxtLocalidade)
        Me.PnlDados.Controls.Add(Me.LblCodPostal)
        Me.PnlDados.Controls.Add(Me.TxtMorada)
        Me.PnlDados.Controls.Add(Me.LblLocalidade)
        Me.PnlDados.Controls.Add(Me.TxtNome2)
        Me.PnlDados.Controls.Add(Me.LblMorada)
        Me.PnlDados.Controls.Add(Me.ChkEnviar)
        Me.PnlDados.Controls.Add(Me.TxtNome)
        Me.PnlDados.Controls.Add(Me.TxtCodigo)
        Me.PnlDados.Controls.Add(Me.LblNome)
        Me.PnlDados.Controls.Add(Me.LblCodigo)
        Me.PnlDados.Controls.Add(Me.PnlInferiorDir)
        Me.PnlDados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlDados.Location = New System.Drawing.Point(546, 38)
        Me.PnlDados.Name = "PnlDados"
        Me.PnlDados.Size = New System.Drawing.Size(569, 479)
        Me.PnlDados.TabIndex = 84
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Location = New System.Drawing.Point(121, 41)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 161
        Me.MonthCalendar1.Visible = False
        '
        'BtnCalendario
        '
        Me.BtnCalendario.Location = New System.Drawing.Point(260, 180)
        Me.BtnCalendario.Name = "BtnCalendario"
        Me.BtnCalendario.Size = New System.Drawing.Size(24, 21)
        Me.BtnCalendario.TabIndex = 165
        Me.BtnCalendario.Text = "..."
        Me.BtnCalendario.UseVisualStyleBackColor = True
        '
        'TxtEmpresa
        '
        Me.TxtEmpresa.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtEmpresa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEmpresa.Location = New System.Drawing.Point(401, 12)
        Me.TxtEmpresa.MaxLength = 30
        Me.TxtEmpresa.Name = "TxtEmpresa"
        Me.TxtEmpresa.Size = New System.Drawing.Size(155, 22)
        Me.TxtEmpresa.TabIndex = 164
        Me.TxtEmpresa.Visible = False
        '
        'TxtData
        '
        Me.TxtData.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtData.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtData.Location = New System.Drawing.Point(122, 180)
        Me.TxtData.MaxLength = 30
        Me.TxtData.Name = "TxtData"
        Me.TxtData.Size = New System.Drawing.Size(136, 22)
        Me.TxtData.TabIndex = 105
        '
        'TxtSaldo
        '
        Me.TxtSaldo.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtSaldo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSaldo.Location = New System.Drawing.Point(122, 236)
        Me.TxtSaldo.MaxLength = 5
        Me.TxtSaldo.Name = "TxtSaldo"
        Me.TxtSaldo.Size = New System.Drawing.Size(163, 22)
        Me.TxtSaldo.TabIndex = 109
        '
        'LblSaldo
        '
        Me.LblSaldo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSaldo.ForeColor = System.Drawing.Color.Black
        Me.LblSaldo.Location = New System.Drawing.Point(7, 236)
        Me.LblSaldo.Name = "LblSaldo"
        Me.LblSaldo.Size = New System.Drawing.Size(109, 17)
        Me.LblSaldo.TabIndex = 150
        Me.LblSaldo.Text = "Saldo"
        '
        'TxtDesconto
        '
        Me.TxtDesconto.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtDesconto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDesconto.Location = New System.Drawing.Point(121, 264)
        Me.TxtDesconto.MaxLength = 3
        Me.TxtDesconto.Name = "TxtDesconto"
        Me.TxtDesconto.Size = New System.Drawing.Size(165, 22)
        Me.TxtDesconto.TabIndex = 111
        '
        'LblDesconto
        '
        Me.LblDesconto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDesconto.ForeColor = System.Drawing.Color.Black
        Me.LblDesconto.Location = New System.Drawing.Point(6, 265)
        Me.LblDesconto.Name = "LblDesconto"
        Me.LblDesconto.Size = New System.Drawing.Size(109, 17)
        Me.LblDesconto.TabIndex = 145
        Me.LblDesconto.Text = "Desconto"
        '
        'TxtPrazo
        '
        Me.TxtPrazo.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtPrazo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPrazo.Location = New System.Drawing.Point(121, 319)
        Me.TxtPrazo.MaxLength = 4
        Me.TxtPrazo.Name = "TxtPrazo"
        Me.TxtPrazo.Size = New System.Drawing.Size(164, 22)
        Me.TxtPrazo.TabIndex = 117
        '
        'LblPrazo
        '
        Me.LblPrazo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPrazo.ForeColor = System.Drawing.Color.Black
        Me.LblPrazo.Location = New System.Drawing.Point(7, 319)
        Me.LblPrazo.Name = "LblPrazo"
        Me.LblPrazo.Size = New System.Drawing.Size(109, 17)
        Me.LblPrazo.TabIndex = 144
        Me.LblPrazo.Text = "Prazo"
        '
        'TxtDesc2
        '
        Me.TxtDesc2.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtDesc2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDesc2.Location = New System.Drawing.Point(371, 291)
        Me.TxtDesc2.MaxLength = 30
        Me.TxtDesc2.Name = "TxtDesc2"
        Me.TxtDesc2.Size = New System.Drawing.Size(186, 22)
        Me.TxtDesc2.TabIndex = 116
        '
        'TxtCondPaga
        '
        Me.TxtCondPaga.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtCondPaga.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCondPaga.Location = New System.Drawing.Point(121, 291)
        Me.TxtCondPaga.MaxLength = 30
        Me.TxtCondPaga.Name = "TxtCondPaga"
        Me.TxtCondPaga.Size = New System.Drawing.Size(165, 22)
        Me.TxtCondPaga.TabIndex = 115
        '
        'LblDesc2
        '
        Me.LblDesc2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDesc2.ForeColor = System.Drawing.Color.Black
        Me.LblDesc2.Location = New System.Drawing.Point(289, 291)
        Me.LblDesc2.Name = "LblDesc2"
        Me.LblDesc2.Size = New System.Drawing.Size(75, 17)
        Me.LblDesc2.TabIndex = 142
        Me.LblDesc2.Text = "Desc."
        Me.LblDesc2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblCPaga
        '
        Me.LblCPaga.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCPaga.ForeColor = System.Drawing.Color.Black
        Me.LblCPaga.Location = New System.Drawing.Point(8, 291)
        Me.LblCPaga.Name = "LblCPaga"
        Me.LblCPaga.Size = New System.Drawing.Size(109, 17)
        Me.LblCPaga.TabIndex = 141
        Me.LblCPaga.Text = "Cond. Paga."
        '
        'TxtFax
        '
        Me.TxtFax.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtFax.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFax.Location = New System.Drawing.Point(371, 264)
        Me.TxtFax.MaxLength = 30
        Me.TxtFax.Name = "TxtFax"
        Me.TxtFax.Size = New System.Drawing.Size(186, 22)
        Me.TxtFax.TabIndex = 112
        '
        'LblFax
        '
        Me.LblFax.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFax.ForeColor = System.Drawing.Color.Black
        Me.LblFax.Location = New System.Drawing.Point(289, 264)
        Me.LblFax.Name = "LblFax"
        Me.LblFax.Size = New System.Drawing.Size(75, 21)
        Me.LblFax.TabIndex = 134
        Me.LblFax.Text = "Fax"
        Me.LblFax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblData
        '
        Me.LblData.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblData.ForeColor = System.Drawing.Color.Black
        Me.LblData.Location = New System.Drawing.Point(7, 180)
        Me.LblData.Name = "LblData"
        Me.LblData.Size = New System.Drawing.Size(109, 17)
        Me.LblData.TabIndex = 133
        Me.LblData.Text = "Data"
        '
        'TxtEmail
        '
        Me.TxtEmail.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEmail.Location = New System.Drawing.Point(371, 236)
        Me.TxtEmail.MaxLength = 30
        Me.TxtEmail.Name = "TxtEmail"
        Me.TxtEmail.Size = New System.Drawing.Size(186, 22)
        Me.TxtEmail.TabIndex = 110
        '
        'TxtObs
        '
        Me.TxtObs.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtObs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtObs.Location = New System.Drawing.Point(121, 347)
        Me.TxtObs.MaxLength = 30
        Me.TxtObs.Name = "TxtObs"
        Me.TxtObs.Size = New System.Drawing.Size(436, 22)
        Me.TxtObs.TabIndex = 118
        '
        'LblEmail
        '
        Me.LblEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEmail.ForeColor = System.Drawing.Color.Black
        Me.LblEmail.Location = New System.Drawing.Point(289, 236)
        Me.LblEmail.Name = "LblEmail"
        Me.LblEmail.Size = New System.Drawing.Size(76, 17)
        Me.LblEmail.TabIndex = 130
        Me.LblEmail.Text = "Email"
        Me.LblEmail.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblObs
        '
        Me.LblObs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblObs.ForeColor = System.Drawing.Color.Black
        Me.LblObs.Location = New System.Drawing.Point(6, 347)
        Me.LblObs.Name = "LblObs"
        Me.LblObs.Size = New System.Drawing.Size(109, 17)
        Me.LblObs.TabIndex = 129
        Me.LblObs.Text = "Obs."
        '
        'TxtTlm
        '
        Me.TxtTlm.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtTlm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTlm.Location = New System.Drawing.Point(371, 208)
        Me.TxtTlm.MaxLength = 30
        Me.TxtTlm.Name = "TxtTlm"
        Me.TxtTlm.Size = New System.Drawing.Size(186, 22)
        Me.TxtTlm.TabIndex = 108
        '
        'TxtNIF
        '
        Me.TxtNIF.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtNIF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNIF.Location = New System.Drawing.Point(122, 208)
        Me.TxtNIF.MaxLength = 30
        Me.TxtNIF.Name = "TxtNIF"
        Me.TxtNIF.Size = New System.Drawing.Size(164, 22)
        Me.TxtNIF.TabIndex = 107
        '
        'LblTelemovel
        '
        Me.LblTelemovel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTelemovel.ForeColor = System.Drawing.Color.Black
        Me.LblTelemovel.Location = New System.Drawing.Point(289, 208)
        Me.LblTelemovel.Name = "LblTelemovel"
        Me.LblTelemovel.Size = New System.Drawing.Size(75, 17)
        Me.LblTelemovel.TabIndex = 126
        Me.LblTelemovel.Text = "Tlm"
        Me.LblTelemovel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblNif
        '
        Me.LblNif.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNif.ForeColor = System.Drawing.Color.Black
        Me.LblNif.Location = New System.Drawing.Point(8, 208)
        Me.LblNif.Name = "LblNif"
        Me.LblNif.Size = New System.Drawing.Size(109, 17)
        Me.LblNif.TabIndex = 125
        Me.LblNif.Text = "NIF"
        '
        'TxtTelefone
        '
        Me.TxtTelefone.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtTelefone.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTelefone.Location = New System.Drawing.Point(371, 180)
        Me.TxtTelefone.MaxLength = 30
        Me.TxtTelefone.Name = "TxtTelefone"
        Me.TxtTelefone.Size = New System.Drawing.Size(186, 22)
        Me.TxtTelefone.TabIndex = 106
        '
        'LblTelefone
        '
        Me.LblTelefone.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTelefone.ForeColor = System.Drawing.Color.Black
        Me.LblTelefone.Location = New System.Drawing.Point(289, 180)
        Me.LblTelefone.Name = "LblTelefone"
        Me.LblTelefone.Size = New System.Drawing.Size(75, 17)
        Me.LblTelefone.TabIndex = 122
        Me.LblTelefone.Text = "Telefone"
        Me.LblTelefone.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblNome2
        '
        Me.LblNome2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNome2.ForeColor = System.Drawing.Color.Black
        Me.LblNome2.Location = New System.Drawing.Point(7, 68)
        Me.LblNome2.Name = "LblNome2"
        Me.LblNome2.Size = New System.Drawing.Size(109, 17)
        Me.LblNome2.TabIndex = 399
        Me.LblNome2.Text = "Nome 2"
        '
        'ChkDesativo
        '
        Me.ChkDesativo.AutoSize = True
        Me.ChkDesativo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkDesativo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkDesativo.Location = New System.Drawing.Point(284, 12)
        Me.ChkDesativo.Name = "ChkDesativo"
        Me.ChkDesativo.Size = New System.Drawing.Size(81, 19)
        Me.ChkDesativo.TabIndex = 117
        Me.ChkDesativo.Text = "Desativo"
        Me.ChkDesativo.UseVisualStyleBackColor = True
        '
        'TxtSitio
        '
        Me.TxtSitio.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtSitio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSitio.Location = New System.Drawing.Point(370, 152)
        Me.TxtSitio.MaxLength = 30
        Me.TxtSitio.Name = "TxtSitio"
        Me.TxtSitio.Size = New System.Drawing.Size(186, 22)
        Me.TxtSitio.TabIndex = 104
        '
        'TxtCodPostal
        '
        Me.TxtCodPostal.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtCodPostal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodPostal.Location = New System.Drawing.Point(122, 152)
        Me.TxtCodPostal.MaxLength = 30
        Me.TxtCodPostal.Name = "TxtCodPostal"
        Me.TxtCodPostal.Size = New System.Drawing.Size(163, 22)
        Me.TxtCodPostal.TabIndex = 103
        '
        'LblSitio
        '
        Me.LblSitio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSitio.ForeColor = System.Drawing.Color.Black
        Me.LblSitio.Location = New System.Drawing.Point(288, 152)
        Me.LblSitio.Name = "LblSitio"
        Me.LblSitio.Size = New System.Drawing.Size(76, 17)
        Me.LblSitio.TabIndex = 112
        Me.LblSitio.Text = "Sítio"
        Me.LblSitio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtLocalidade
        '
        Me.TxtLocalidade.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtLocalidade.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtLocalidade.Location = New System.Drawing.Point(122, 124)
        Me.TxtLocalidade.MaxLength = 30
        Me.TxtLocalidade.Name = "TxtLocalidade"
        Me.TxtLocalidade.Size = New System.Drawing.Size(434, 22)
        Me.TxtLocalidade.TabIndex = 102
        '
        'LblCodPostal
        '
        Me.LblCodPostal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodPostal.ForeColor = System.Drawing.Color.Black
        Me.LblCodPostal.Location = New System.Drawing.Point(7, 152)
        Me.LblCodPostal.Name = "LblCodPostal"
        Me.LblCodPostal.Size = New System.Drawing.Size(109, 17)
        Me.LblCodPostal.TabIndex = 110
        Me.LblCodPostal.Text = "Cód. Postal"
        '
        'TxtMorada
        '
        Me.TxtMorada.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtMorada.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMorada.Location = New System.Drawing.Point(122, 96)
        Me.TxtMorada.MaxLength = 30
        Me.TxtMorada.Name = "TxtMorada"
        Me.TxtMorada.Size = New System.Drawing.Size(434, 22)
        Me.TxtMorada.TabIndex = 101
        '
        'LblLocalidade
        '
        Me.LblLocalidade.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLocalidade.ForeColor = System.Drawing.Color.Black
        Me.LblLocalidade.Location = New System.Drawing.Point(7, 124)
        Me.LblLocalidade.Name = "LblLocalidade"
        Me.LblLocalidade.Size = New System.Drawing.Size(109, 17)
        Me.LblLocalidade.TabIndex = 108
        Me.LblLocalidade.Text = "Localidade"
        '
        'TxtNome2
        '
        Me.TxtNome2.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtNome2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNome2.Location = New System.Drawing.Point(123, 68)
        Me.TxtNome2.MaxLength = 30
        Me.TxtNome2.Name = "TxtNome2"
        Me.TxtNome2.Size = New System.Drawing.Size(433, 22)
        Me.TxtNome2.TabIndex = 100
        '
        'LblMorada
        '
        Me.LblMorada.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMorada.ForeColor = System.Drawing.Color.Black
        Me.LblMorada.Location = New System.Drawing.Point(7, 96)
        Me.LblMorada.Name = "LblMorada"
        Me.LblMorada.Size = New System.Drawing.Size(109, 17)
        Me.LblMorada.TabIndex = 103
        Me.LblMorada.Text = "Morada"
        '
        'ChkEnviar
        '
        Me.ChkEnviar.AutoSize = True
        Me.ChkEnviar.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkEnviar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkEnviar.Location = New System.Drawing.Point(491, 375)
        Me.ChkEnviar.Name = "ChkEnviar"
        Me.ChkEnviar.Size = New System.Drawing.Size(66, 19)
        Me.ChkEnviar.TabIndex = 119
        Me.ChkEnviar.Text = "Enviar"
        Me.ChkEnviar.UseVisualStyleBackColor = True
        '
        'TxtNome
        '
        Me.TxtNome.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtNome.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNome.Location = New System.Drawing.Point(122, 40)
        Me.TxtNome.MaxLength = 30
        Me.TxtNome.Name = "TxtNome"
        Me.TxtNome.Size = New System.Drawing.Size(434, 22)
        Me.TxtNome.TabIndex = 99
        '
        'TxtCodigo
        '
        Me.TxtCodigo.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtCodigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodigo.Location = New System.Drawing.Point(123, 12)
        Me.TxtCodigo.MaxLength = 15
        Me.TxtCodigo.Name = "TxtCodigo"
        Me.TxtCodigo.Size = New System.Drawing.Size(155, 22)
        Me.TxtCodigo.TabIndex = 98
        '
        'LblNome
        '
        Me.LblNome.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNome.ForeColor = System.Drawing.Color.Black
        Me.LblNome.Location = New System.Drawing.Point(7, 40)
        Me.LblNome.Name = "LblNome"
        Me.LblNome.Size = New System.Drawing.Size(109, 17)
        Me.LblNome.TabIndex = 96
        Me.LblNome.Text = "Nome"
        '
        'LblCodigo
        '
        Me.LblCodigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.ForeColor = System.Drawing.Color.Black
        Me.LblCodigo.Location = New System.Drawing.Point(7, 12)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(109, 17)
        Me.LblCodigo.TabIndex = 94
        Me.LblCodigo.Text = "Código"
        '
        'PnlInferiorDir
        '
        Me.PnlInferiorDir.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PnlInferiorDir.Controls.Add(Me.PBReceber)
        Me.PnlInferiorDir.Controls.Add(Me.PBEnviar)
        Me.PnlInferiorDir.Controls.Add(Me.PBEliminar)
        Me.PnlInferiorDir.Controls.Add(Me.PBGuardar)
        Me.PnlInferiorDir.Controls.Add(Me.PBAdicionar)
        Me.PnlInferiorDir.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlInferiorDir.Location = New System.Drawing.Point(0, 434)
        Me.PnlInferiorDir.Name = "PnlInferiorDir"
        Me.PnlInferiorDir.Size = New System.Drawing.Size(569, 45)
        Me.PnlInferiorDir.TabIndex = 60
        '
        'PBReceber
        '
        Me.PBReceber.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBReceber.Image = CType(resources.GetObject("PBReceber.Image"), System.Drawing.Image)
        Me.PBReceber.Location = New System.Drawing.Point(273, 6)
        Me.PBReceber.Name = "PBReceber"
        Me.PBReceber.Size = New System.Drawing.Size(34, 35)
        Me.PBReceber.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBReceber.TabIndex = 28
        Me.PBReceber.TabStop = False
        '
        'PBEnviar
        '
        Me.PBEnviar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBEnviar.Image = CType(resources.GetObject("PBEnviar.Image"), System.Drawing.Image)
        Me.PBEnviar.Location = New System.Drawing.Point(209, 6)
        Me.PBEnviar.Name = "PBEnviar"
        Me.PBEnviar.Size = New System.Drawing.Size(34, 35)
        Me.PBEnviar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBEnviar.TabIndex = 27
        Me.PBEnviar.TabStop = False
        '
        'PBEliminar
        '
        Me.PBEliminar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBEliminar.Image = CType(resources.GetObject("PBEliminar.Image"), System.Drawing.Image)
        Me.PBEliminar.Location = New System.Drawing.Point(143, 6)
        Me.PBEliminar.Name = "PBEliminar"
        Me.PBEliminar.Size = New System.Drawing.Size(34, 35)
        Me.PBEliminar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBEliminar.TabIndex = 22
        Me.PBEliminar.TabStop = False
        '
        'PBGuardar
        '
        Me.PBGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBGuardar.Image = CType(resources.GetObject("PBGuardar.Image"), System.Drawing.Image)
        Me.PBGuardar.Location = New System.Drawing.Point(75, 6)
        Me.PBGuardar.Name = "PBGuardar"
        Me.PBGuardar.Size = New System.Drawing.Size(34, 35)
        Me.PBGuardar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBGuardar.TabIndex = 21
        Me.PBGuardar.TabStop = False
        '
        'PBAdicionar
        '
        Me.PBAdicionar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBAdicionar.Image = CType(resources.GetObject("PBAdicionar.Image"), System.Drawing.Image)
        Me.PBAdicionar.Location = New System.Drawing.Point(12, 6)
        Me.PBAdicionar.Name = "PBAdicionar"
        Me.PBAdicionar.Size = New System.Drawing.Size(34, 35)
        Me.PBAdicionar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBAdicionar.TabIndex = 20
        Me.PBAdicionar.TabStop = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.DesselecionarTodosToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(181, 70)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Image = CType(resources.GetObject("ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.ToolStripMenuItem1.Text = "Selecionar todos"
        '
        'DesselecionarTodosToolStripMenuItem
        '
        Me.DesselecionarTodosToolStripMenuItem.Image = CType(resources.GetObject("DesselecionarTodosToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DesselecionarTodosToolStripMenuItem.Name = "DesselecionarTodosToolStripMenuItem"
        Me.DesselecionarTodosToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.DesselecionarTodosToolStripMenuItem.Text = "Desselecionar todos"
        '
        'FrmFornecedores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1115, 517)
        Me.Controls.Add(Me.PnlDados)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PnlSuperior)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmFornecedores"
        Me.Text = "FrmFornecedores"
        Me.PnlSuperior.ResumeLayout(False)
        CType(Me.PBClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.DGVFornecedores, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlSuperiorBlack.ResumeLayout(False)
        Me.PnlSuperiorBlack.PerformLayout()
        CType(Me.PBApagarProcura, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlDados.ResumeLayout(False)
        Me.PnlDados.PerformLayout()
        Me.PnlInferiorDir.ResumeLayout(False)
        CType(Me.PBReceber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEnviar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBAdicionar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
