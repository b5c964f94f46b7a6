Partial Class FrmArtigos
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmArtigos))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PnlSuperior = New System.Windows.Forms.Panel()
        Me.PBClose = New System.Windows.Forms.PictureBox()
        Me.lblArtigos = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.DGVFamilias = New System.Windows.Forms.DataGridView()
        Me.NomeFamilia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodFamilia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PnlInferiorEsq = New System.Windows.Forms.Panel()
        Me.TxtControloFNome = New System.Windows.Forms.TextBox()
        Me.TxtControloF = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.PnlSuperiorBlack = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.PBApagarProcura = New System.Windows.Forms.PictureBox()
        Me.LblProcurar = New System.Windows.Forms.Label()
        Me.TxtProcurarF = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DGVArtigos = New System.Windows.Forms.DataGridView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LblTexto = New System.Windows.Forms.Label()
        Me.LblAguarde = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.LblContador = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LblProcurarArt = New System.Windows.Forms.Label()
        Me.TxtProcurarArt = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.PnlDados = New System.Windows.Forms.Panel()
        Me.TCGlobal = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.LblEnvio2 = New System.Windows.Forms.Label()
        Me.LblUN = New System.Windows.Forms.Label()
        Me.LblValorIva = New System.Windows.Forms.Label()
        Me.TxtDescFamilia = New System.Windows.Forms.Label()
        Me.PBUnidade = New System.Windows.Forms.PictureBox()
        Me.PBIVA = New System.Windows.Forms.PictureBox()
        Me.PBFamilia = New System.Windows.Forms.PictureBox()
        Me.GBPrecos = New System.Windows.Forms.GroupBox()
        Me.LblEnvio = New System.Windows.Forms.Label()
        Me.TxtPreco4 = New System.Windows.Forms.TextBox()
        Me.LblPreco4 = New System.Windows.Forms.Label()
        Me.TxtPreco3 = New System.Windows.Forms.TextBox()
        Me.LblPreco3 = New System.Windows.Forms.Label()
        Me.TxtPreco2 = New System.Windows.Forms.TextBox()
        Me.LblPreco2 = New System.Windows.Forms.Label()
        Me.TxtPreco1 = New System.Windows.Forms.TextBox()
        Me.LblPreco1 = New System.Windows.Forms.Label()
        Me.ChkEnviarPreco = New System.Windows.Forms.CheckBox()
        Me.TxtCDecimais = New System.Windows.Forms.TextBox()
        Me.LblCDecimais = New System.Windows.Forms.Label()
        Me.TxtNIsencao = New System.Windows.Forms.TextBox()
        Me.LblIsencao = New System.Windows.Forms.Label()
        Me.TxtUnidade = New System.Windows.Forms.TextBox()
        Me.LblUnidade = New System.Windows.Forms.Label()
        Me.TxtIVA = New System.Windows.Forms.TextBox()
        Me.LblIva = New System.Windows.Forms.Label()
        Me.TxtFamilia = New System.Windows.Forms.TextBox()
        Me.LblFamilia = New System.Windows.Forms.Label()
        Me.TxtEAN = New System.Windows.Forms.TextBox()
        Me.LblEAN = New System.Windows.Forms.Label()
        Me.TxtNome2 = New System.Windows.Forms.TextBox()
        Me.LblNome2 = New System.Windows.Forms.Label()
        Me.ChkEnviar = New System.Windows.Forms.CheckBox()
        Me.TxtNome = New System.Windows.Forms.TextBox()
        Me.TxtCodigo = New System.Windows.Forms.TextBox()
        Me.LblNome = New System.Windows.Forms.Label()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GBPrecosMargem4 = New System.Windows.Forms.GroupBox()
        Me.BtnMargem4 = New System.Windows.Forms.Button()
        Me.LblindicaP4 = New System.Windows.Forms.Label()
        Me.TxtPSIVA4 = New System.Windows.Forms.TextBox()
        Me.LblPSIVA4 = New System.Windows.Forms.Label()
        Me.TxtMargem4 = New System.Windows.Forms.TextBox()
        Me.LblMargem4 = New System.Windows.Forms.Label()
        Me.GBPrecosMargem3 = New System.Windows.Forms.GroupBox()
        Me.BtnMargem3 = New System.Windows.Forms.Button()
        Me.LblindicaP3 = New System.Windows.Forms.Label()
        Me.TxtPSIVA3 = New System.Windows.Forms.TextBox()
        Me.LblPSIVA3 = New System.Windows.Forms.Label()
        Me.TxtMargem3 = New System.Windows.Forms.TextBox()
        Me.LblMargem3 = New System.Windows.Forms.Label()
        Me.GBPrecosMargem2 = New System.Windows.Forms.GroupBox()
        Me.BtnMargem2 = New System.Windows.Forms.Button()
        Me.LblindicaP2 = New System.Windows.Forms.Label()
        Me.TxtPSIVA2 = New System.Windows.Forms.TextBox()
        Me.LblPSIVA2 = New System.Windows.Forms.Label()
        Me.TxtMargem2 = New System.Windows.Forms.TextBox()
        Me.LblMargem2 = New System.Windows.Forms.Label()
        Me.GBPrecosMargem1 = New System.Windows.Forms.GroupBox()
        Me.BtnMargem1 = New System.Windows.Forms.Button()
        Me.LblindicaP1 = New System.Windows.Forms.Label()
        Me.TxtPSIVA1 = New System.Windows.Forms.TextBox()
        Me.LblPSIVA1 = New System.Windows.Forms.Label()
        Me.TxtMargem1 = New System.Windows.Forms.TextBox()
        Me.LblMargem1 = New System.Windows.Forms.Label()
        Me.GBPrecosFornecedor = New System.Windows.Forms.GroupBox()
        Me.PBFornecedor = New System.Windows.Forms.PictureBox()
        Me.TxtCusto = New System.Windows.Forms.TextBox()
        Me.LblCusto = New System.Windows.Forms.Label()
        Me.TxtNomeFornecedor = New System.Windows.Forms.TextBox()
        Me.TxtCodFornecedor = New System.Windows.Forms.TextBox()
        Me.LblFornecedor = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.PBFoto = New System.Windows.Forms.PictureBox()
        Me.LblDescNutrientes = New System.Windows.Forms.Label()
        Me.LblDescIngredientes = New System.Windows.Forms.Label()
        Me.ChkUnicaObs = New System.Windows.Forms.CheckBox()
        Me.ChkConfirmarQtd = New System.Windows.Forms.CheckBox()
        Me.ChkConfirmarPreco = New System.Windows.Forms.CheckBox()
        Me.TxtImagem = New System.Windows.Forms.TextBox()
        Me.LblImagem = New System.Windows.Forms.Label()
        Me.TxtLote = New System.Windows.Forms.TextBox()
        Me.LblLote = New System.Windows.Forms.Label()
        Me.TxtDesconto = New System.Windows.Forms.TextBox()
        Me.LblDesconto = New System.Windows.Forms.Label()
        Me.TxtEtiqueta = New System.Windows.Forms.TextBox()
        Me.LblEtiqueta = New System.Windows.Forms.Label()
        Me.TxtQtdMax = New System.Windows.Forms.TextBox()
        Me.LblQtdMax = New System.Windows.Forms.Label()
        Me.TxtQtdDef = New System.Windows.Forms.TextBox()
        Me.LblQtdDef = New System.Windows.Forms.Label()
        Me.TxtQtdmin = New System.Windows.Forms.TextBox()
        Me.LblQtdMin = New System.Windows.Forms.Label()
        Me.TxtTaraPercentagem = New System.Windows.Forms.TextBox()
        Me.LbltaraPercentagem = New System.Windows.Forms.Label()
        Me.TxtTara = New System.Windows.Forms.TextBox()
        Me.LblTara = New System.Windows.Forms.Label()
        Me.TxtBalanca = New System.Windows.Forms.TextBox()
        Me.LblBalanca = New System.Windows.Forms.Label()
        Me.TxtNutrientes = New System.Windows.Forms.TextBox()
        Me.LblNutrientes = New System.Windows.Forms.Label()
        Me.TxtIngredientes = New System.Windows.Forms.TextBox()
        Me.LblIngredientes = New System.Windows.Forms.Label()
        Me.TxtValidade2 = New System.Windows.Forms.TextBox()
        Me.LblValidade2 = New System.Windows.Forms.Label()
        Me.TxtValidade1 = New System.Windows.Forms.TextBox()
        Me.LblValidade1 = New System.Windows.Forms.Label()
        Me.PBNutrientes = New System.Windows.Forms.PictureBox()
        Me.PBIngredientes = New System.Windows.Forms.PictureBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.ChkApagarStock = New System.Windows.Forms.CheckBox()
        Me.ChkRegistarHStock = New System.Windows.Forms.CheckBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TxtIDCBarras = New System.Windows.Forms.TextBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.PBEliminarCBarras = New System.Windows.Forms.PictureBox()
        Me.PBGuardarCBarras = New System.Windows.Forms.PictureBox()
        Me.PBAdicionarCBarras = New System.Windows.Forms.PictureBox()
        Me.LblNomeArtCodbarras = New System.Windows.Forms.Label()
        Me.TxtQtdCodBarras = New System.Windows.Forms.TextBox()
        Me.LblQtdCodBarras = New System.Windows.Forms.Label()
        Me.TxtDescCodBarras = New System.Windows.Forms.TextBox()
        Me.TxtCodBarras = New System.Windows.Forms.TextBox()
        Me.LblDescCBarras = New System.Windows.Forms.Label()
        Me.LblCodBarras = New System.Windows.Forms.Label()
        Me.ChkEnviarCBarras = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DGVCBarras = New System.Windows.Forms.DataGridView()
        Me.CodEmpresa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodigoArtigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Data = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Descricao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Quantidade = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Enviar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Selected = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.LblTotalCodBarras = New System.Windows.Forms.Label()
        Me.PnlInferiorDir = New System.Windows.Forms.Panel()
        Me.PBReceber = New System.Windows.Forms.PictureBox()
        Me.PBEnviar = New System.Windows.Forms.PictureBox()
        Me.PBEliminar = New System.Windows.Forms.PictureBox()
        Me.PBGuardar = New System.Windows.Forms.PictureBox()
        Me.PBAdicionar = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesselecionarTodosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TimerAguarde = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PnlSuperior.SuspendLayout()
        CType(Me.PBClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.DGVFamilias, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlInferiorEsq.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.PnlSuperiorBlack.SuspendLayout()
        CType(Me.PBApagarProcura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.DGVArtigos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlDados.SuspendLayout()
        Me.TCGlobal.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PBUnidade, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBIVA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBFamilia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBPrecos.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GBPrecosMargem4.SuspendLayout()
        Me.GBPrecosMargem3.SuspendLayout()
        Me.GBPrecosMargem2.SuspendLayout()
        Me.GBPrecosMargem1.SuspendLayout()
        Me.GBPrecosFornecedor.SuspendLayout()
        CType(Me.PBFornecedor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.PBFoto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBNutrientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBIngredientes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.PBEliminarCBarras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGuardarCBarras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBAdicionarCBarras, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DGVCBarras, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        Me.PnlInferiorDir.SuspendLayout()
        CType(Me.PBReceber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEnviar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBAdicionar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PnlSuperior
        '
        Me.PnlSuperior.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.PnlSuperior.Controls.Add(Me.PBClose)
        Me.PnlSuperior.Controls.Add(Me.lblArtigos)
        Me.PnlSuperior.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperior.Location = New System.Drawing.Point(0, 0)
        Me.PnlSuperior.Name = "PnlSuperior"
        Me.PnlSuperior.Size = New System.Drawing.Size(1115, 38)
        Me.PnlSuperior.TabIndex = 81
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
        'lblArtigos
        '
        Me.lblArtigos.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArtigos.ForeColor = System.Drawing.Color.White
        Me.lblArtigos.Location = New System.Drawing.Point(12, 3)
        Me.lblArtigos.Name = "lblArtigos"
        Me.lblArtigos.Size = New System.Drawing.Size(453, 30)
        Me.lblArtigos.TabIndex = 4
        Me.lblArtigos.Text = "ARTIGOS"
        Me.lblArtigos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.DGVFamilias)
        Me.Panel4.Controls.Add(Me.PnlInferiorEsq)
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel4.Location = New System.Drawing.Point(0, 38)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(197, 479)
        Me.Panel4.TabIndex = 82
        '
        'DGVFamilias
        '
        Me.DGVFamilias.AllowUserToAddRows = False
        Me.DGVFamilias.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGVFamilias.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGVFamilias.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGVFamilias.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DGVFamilias.BackgroundColor = System.Drawing.Color.White
        Me.DGVFamilias.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVFamilias.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGVFamilias.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVFamilias.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NomeFamilia, Me.CodFamilia})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVFamilias.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGVFamilias.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVFamilias.GridColor = System.Drawing.Color.White
        Me.DGVFamilias.Location = New System.Drawing.Point(0, 57)
        Me.DGVFamilias.Name = "DGVFamilias"
        Me.DGVFamilias.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVFamilias.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DGVFamilias.RowHeadersVisible = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DGVFamilias.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DGVFamilias.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVFamilias.Size = New System.Drawing.Size(197, 377)
        Me.DGVFamilias.TabIndex = 90
        '
        'NomeFamilia
        '
        Me.NomeFamilia.DataPropertyName = "NomeFamilia"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NomeFamilia.DefaultCellStyle = DataGridViewCellStyle6
        Me.NomeFamilia.FillWeight = 158.3821!
        Me.NomeFamilia.HeaderText = "Família"
        Me.NomeFamilia.Name = "NomeFamilia"
        Me.NomeFamilia.ReadOnly = True
        '
        'CodFamilia
        '
        Me.CodFamilia.DataPropertyName = "CodFamilia"
        Me.CodFamilia.HeaderText = "CodFamilia"
        Me.CodFamilia.Name = "CodFamilia"
        Me.CodFamilia.ReadOnly = True
        Me.CodFamilia.Visible = False
        '
        'PnlInferiorEsq
        '
        Me.PnlInferiorEsq.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PnlInferiorEsq.Controls.Add(Me.TxtControloFNome)
        Me.PnlInferiorEsq.Controls.Add(Me.TxtControloF)
        Me.PnlInferiorEsq.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlInferiorEsq.Location = New System.Drawing.Point(0, 434)
        Me.PnlInferiorEsq.Name = "PnlInferiorEsq"
        Me.PnlInferiorEsq.Size = New System.Drawing.Size(197, 45)
        Me.PnlInferiorEsq.TabIndex = 88
        '
        'TxtControloFNome
        '
        Me.TxtControloFNome.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtControloFNome.Location = New System.Drawing.Point(36, 19)
        Me.TxtControloFNome.Name = "TxtControloFNome"
        Me.TxtControloFNome.Size = New System.Drawing.Size(154, 22)
        Me.TxtControloFNome.TabIndex = 86
        Me.TxtControloFNome.Visible = False
        '
        'TxtControloF
        '
        Me.TxtControloF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtControloF.Location = New System.Drawing.Point(18, 5)
        Me.TxtControloF.Name = "TxtControloF"
        Me.TxtControloF.Size = New System.Drawing.Size(154, 22)
        Me.TxtControloF.TabIndex = 85
        Me.TxtControloF.Visible = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Panel5.Controls.Add(Me.PnlSuperiorBlack)
        Me.Panel5.Controls.Add(Me.Label1)
        Me.Panel5.Controls.Add(Me.PictureBox1)
        Me.Panel5.Controls.Add(Me.Label2)
        Me.Panel5.Controls.Add(Me.TextBox1)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(197, 57)
        Me.Panel5.TabIndex = 86
        '
        'PnlSuperiorBlack
        '
        Me.PnlSuperiorBlack.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PnlSuperiorBlack.Controls.Add(Me.Panel8)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBApagarProcura)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblProcurar)
        Me.PnlSuperiorBlack.Controls.Add(Me.TxtProcurarF)
        Me.PnlSuperiorBlack.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperiorBlack.Location = New System.Drawing.Point(0, 0)
        Me.PnlSuperiorBlack.Name = "PnlSuperiorBlack"
        Me.PnlSuperiorBlack.Size = New System.Drawing.Size(197, 57)
        Me.PnlSuperiorBlack.TabIndex = 85
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.Location = New System.Drawing.Point(196, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(5, 60)
        Me.Panel8.TabIndex = 85
        '
        'PBApagarProcura
        '
        Me.PBApagarProcura.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBApagarProcura.Image = CType(resources.GetObject("PBApagarProcura.Image"), System.Drawing.Image)
        Me.PBApagarProcura.Location = New System.Drawing.Point(164, 28)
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
        'TxtProcurarF
        '
        Me.TxtProcurarF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtProcurarF.Location = New System.Drawing.Point(12, 28)
        Me.TxtProcurarF.Name = "TxtProcurarF"
        Me.TxtProcurarF.Size = New System.Drawing.Size(154, 22)
        Me.TxtProcurarF.TabIndex = 82
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(123, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 23)
        Me.Label1.TabIndex = 82
        Me.Label1.Text = "0000000000"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(172, 28)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(26, 22)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 84
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(12, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(109, 17)
        Me.Label2.TabIndex = 83
        Me.Label2.Text = "Procurar"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(12, 28)
        Me.TextBox1.MaxLength = 30
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(160, 22)
        Me.TextBox1.TabIndex = 82
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.DGVArtigos)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(197, 38)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(396, 479)
        Me.Panel1.TabIndex = 83
        '
        'DGVArtigos
        '
        Me.DGVArtigos.AllowUserToAddRows = False
        Me.DGVArtigos.BackgroundColor = System.Drawing.Color.White
        Me.DGVArtigos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVArtigos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVArtigos.Location = New System.Drawing.Point(0, 57)
        Me.DGVArtigos.Name = "DGVArtigos"
        Me.DGVArtigos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVArtigos.Size = New System.Drawing.Size(396, 377)
        Me.DGVArtigos.TabIndex = 151
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Panel2.Controls.Add(Me.LblTexto)
        Me.Panel2.Controls.Add(Me.LblAguarde)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 434)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(396, 45)
        Me.Panel2.TabIndex = 88
        '
        'LblTexto
        '
        Me.LblTexto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTexto.ForeColor = System.Drawing.Color.White
        Me.LblTexto.Location = New System.Drawing.Point(0, 6)
        Me.LblTexto.Name = "LblTexto"
        Me.LblTexto.Size = New System.Drawing.Size(214, 30)
        Me.LblTexto.TabIndex = 92
        Me.LblTexto.Text = "A ENVIAR DADOS"
        Me.LblTexto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblTexto.Visible = False
        '
        'LblAguarde
        '
        Me.LblAguarde.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblAguarde.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAguarde.ForeColor = System.Drawing.Color.White
        Me.LblAguarde.Location = New System.Drawing.Point(272, 6)
        Me.LblAguarde.Name = "LblAguarde"
        Me.LblAguarde.Size = New System.Drawing.Size(118, 30)
        Me.LblAguarde.TabIndex = 91
        Me.LblAguarde.Text = "AGUARDE"
        Me.LblAguarde.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblAguarde.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.PictureBox3)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.TextBox3)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(396, 57)
        Me.Panel3.TabIndex = 86
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Panel6.Controls.Add(Me.LblContador)
        Me.Panel6.Controls.Add(Me.PictureBox2)
        Me.Panel6.Controls.Add(Me.LblProcurarArt)
        Me.Panel6.Controls.Add(Me.TxtProcurarArt)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(396, 57)
        Me.Panel6.TabIndex = 85
        '
        'LblContador
        '
        Me.LblContador.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblContador.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblContador.ForeColor = System.Drawing.Color.White
        Me.LblContador.Location = New System.Drawing.Point(322, 25)
        Me.LblContador.Name = "LblContador"
        Me.LblContador.Size = New System.Drawing.Size(71, 23)
        Me.LblContador.TabIndex = 82
        Me.LblContador.Text = "0000000000"
        Me.LblContador.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(183, 28)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(26, 22)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 84
        Me.PictureBox2.TabStop = False
        '
        'LblProcurarArt
        '
        Me.LblProcurarArt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblProcurarArt.ForeColor = System.Drawing.Color.White
        Me.LblProcurarArt.Location = New System.Drawing.Point(12, 8)
        Me.LblProcurarArt.Name = "LblProcurarArt"
        Me.LblProcurarArt.Size = New System.Drawing.Size(109, 17)
        Me.LblProcurarArt.TabIndex = 83
        Me.LblProcurarArt.Text = "Procurar"
        '
        'TxtProcurarArt
        '
        Me.TxtProcurarArt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtProcurarArt.Location = New System.Drawing.Point(12, 28)
        Me.TxtProcurarArt.Name = "TxtProcurarArt"
        Me.TxtProcurarArt.Size = New System.Drawing.Size(172, 22)
        Me.TxtProcurarArt.TabIndex = 82
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(322, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 23)
        Me.Label5.TabIndex = 82
        Me.Label5.Text = "0000000000"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox3
        '
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(172, 28)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(26, 22)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox3.TabIndex = 84
        Me.PictureBox3.TabStop = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(12, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(109, 17)
        Me.Label6.TabIndex = 83
        Me.Label6.Text = "Procurar"
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(12, 28)
        Me.TextBox3.MaxLength = 30
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(160, 22)
        Me.TextBox3.TabIndex = 82
        '
        'PnlDados
        '
        Me.PnlDados.BackColor = System.Drawing.Color.White
        Me.PnlDados.Controls.Add(Me.TCGlobal)
        Me.PnlDados.Controls.Add(Me.PnlInferiorDir)
        Me.PnlDados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlDados.Location = New System.Drawing.Point(593, 38)
        Me.PnlDados.Name = "PnlDados"
        Me.PnlDados.Size = New System.Drawing.Size(522, 479)
        Me.PnlDados.TabIndex = 85
        '
        'TCGlobal
        '
        Me.TCGlobal.Controls.Add(Me.TabPage1)
        Me.TCGlobal.Controls.Add(Me.TabPage2)
        Me.TCGlobal.Controls.Add(Me.TabPage3)
        Me.TCGlobal.Controls.Add(Me.TabPage4)
        Me.TCGlobal.Controls.Add(Me.TabPage5)
        Me.TCGlobal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TCGlobal.Location = New System.Drawing.Point(0, 0)
        Me.TCGlobal.Name = "TCGlobal"
        Me.TCGlobal.SelectedIndex = 0
        Me.TCGlobal.Size = New System.Drawing.Size(522, 434)
        Me.TCGlobal.TabIndex = 61
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.LblEnvio2)
        Me.TabPage1.Controls.Add(Me.LblUN)
        Me.TabPage1.Controls.Add(Me.LblValorIva)
        Me.TabPage1.Controls.Add(Me.TxtDescFamilia)
        Me.TabPage1.Controls.Add(Me.PBUnidade)
        Me.TabPage1.Controls.Add(Me.PBIVA)
        Me.TabPage1.Controls.Add(Me.PBFamilia)
        Me.TabPage1.Controls.Add(Me.GBPrecos)
        Me.TabPage1.Controls.Add(Me.TxtCDecimais)
        Me.TabPage1.Controls.Add(Me.LblCDecimais)
        Me.TabPage1.Controls.Add(Me.TxtNIsencao)
        Me.TabPage1.Controls.Add(Me.LblIsencao)
        Me.TabPage1.Controls.Add(Me.TxtUnidade)
        Me.TabPage1.Controls.Add(Me.LblUnidade)
        Me.TabPage1.Controls.Add(Me.TxtIVA)
        Me.TabPage1.Controls.Add(Me.LblIva)
        Me.TabPage1.Controls.Add(Me.TxtFamilia)
        Me.TabPage1.Controls.Add(Me.LblFamilia)
        Me.TabPage1.Controls.Add(Me.TxtEAN)
        Me.TabPage1.Controls.Add(Me.LblEAN)
        Me.TabPage1.Controls.Add(Me.TxtNome2)
        Me.TabPage1.Controls.Add(Me.LblNome2)
        Me.TabPage1.Controls.Add(Me.ChkEnviar)
        Me.TabPage1.Controls.Add(Me.TxtNome)
        Me.TabPage1.Controls.Add(Me.TxtCodigo)
        Me.TabPage1.Controls.Add(Me.LblNome)
        Me.TabPage1.Controls.Add(Me.LblCodigo)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(514, 408)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "   DEFINIÇÃO   "
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'LblEnvio2
        '
        Me.LblEnvio2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblEnvio2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEnvio2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblEnvio2.Location = New System.Drawing.Point(4, 256)
        Me.LblEnvio2.Name = "LblEnvio2"
        Me.LblEnvio2.Size = New System.Drawing.Size(502, 19)
        Me.LblEnvio2.TabIndex = 142
        Me.LblEnvio2.Text = "AM: "
        Me.LblEnvio2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblUN
        '
        Me.LblUN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUN.ForeColor = System.Drawing.Color.Black
        Me.LblUN.Location = New System.Drawing.Point(210, 201)
        Me.LblUN.Name = "LblUN"
        Me.LblUN.Size = New System.Drawing.Size(49, 20)
        Me.LblUN.TabIndex = 149
        Me.LblUN.Text = " "
        Me.LblUN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblValorIva
        '
        Me.LblValorIva.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblValorIva.ForeColor = System.Drawing.Color.Black
        Me.LblValorIva.Location = New System.Drawing.Point(210, 173)
        Me.LblValorIva.Name = "LblValorIva"
        Me.LblValorIva.Size = New System.Drawing.Size(67, 20)
        Me.LblValorIva.TabIndex = 148
        Me.LblValorIva.Text = " "
        Me.LblValorIva.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtDescFamilia
        '
        Me.TxtDescFamilia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDescFamilia.ForeColor = System.Drawing.Color.Black
        Me.TxtDescFamilia.Location = New System.Drawing.Point(211, 147)
        Me.TxtDescFamilia.Name = "TxtDescFamilia"
        Me.TxtDescFamilia.Size = New System.Drawing.Size(109, 17)
        Me.TxtDescFamilia.TabIndex = 147
        Me.TxtDescFamilia.Text = " "
        Me.TxtDescFamilia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBUnidade
        '
        Me.PBUnidade.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBUnidade.Image = CType(resources.GetObject("PBUnidade.Image"), System.Drawing.Image)
        Me.PBUnidade.Location = New System.Drawing.Point(122, 202)
        Me.PBUnidade.Name = "PBUnidade"
        Me.PBUnidade.Size = New System.Drawing.Size(26, 22)
        Me.PBUnidade.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBUnidade.TabIndex = 146
        Me.PBUnidade.TabStop = False
        '
        'PBIVA
        '
        Me.PBIVA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBIVA.Image = CType(resources.GetObject("PBIVA.Image"), System.Drawing.Image)
        Me.PBIVA.Location = New System.Drawing.Point(122, 174)
        Me.PBIVA.Name = "PBIVA"
        Me.PBIVA.Size = New System.Drawing.Size(26, 22)
        Me.PBIVA.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBIVA.TabIndex = 145
        Me.PBIVA.TabStop = False
        '
        'PBFamilia
        '
        Me.PBFamilia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBFamilia.Image = CType(resources.GetObject("PBFamilia.Image"), System.Drawing.Image)
        Me.PBFamilia.Location = New System.Drawing.Point(122, 144)
        Me.PBFamilia.Name = "PBFamilia"
        Me.PBFamilia.Size = New System.Drawing.Size(26, 22)
        Me.PBFamilia.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBFamilia.TabIndex = 144
        Me.PBFamilia.TabStop = False
        '
        'GBPrecos
        '
        Me.GBPrecos.Controls.Add(Me.LblEnvio)
        Me.GBPrecos.Controls.Add(Me.TxtPreco4)
        Me.GBPrecos.Controls.Add(Me.LblPreco4)
        Me.GBPrecos.Controls.Add(Me.TxtPreco3)
        Me.GBPrecos.Controls.Add(Me.LblPreco3)
        Me.GBPrecos.Controls.Add(Me.TxtPreco2)
        Me.GBPrecos.Controls.Add(Me.LblPreco2)
        Me.GBPrecos.Controls.Add(Me.TxtPreco1)
        Me.GBPrecos.Controls.Add(Me.LblPreco1)
        Me.GBPrecos.Controls.Add(Me.ChkEnviarPreco)
        Me.GBPrecos.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GBPrecos.Location = New System.Drawing.Point(3, 274)
        Me.GBPrecos.Name = "GBPrecos"
        Me.GBPrecos.Size = New System.Drawing.Size(508, 131)
        Me.GBPrecos.TabIndex = 143
        Me.GBPrecos.TabStop = False
        '
        'LblEnvio
        '
        Me.LblEnvio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblEnvio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEnvio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblEnvio.Location = New System.Drawing.Point(7, 107)
        Me.LblEnvio.Name = "LblEnvio"
        Me.LblEnvio.Size = New System.Drawing.Size(502, 19)
        Me.LblEnvio.TabIndex = 94
        Me.LblEnvio.Text = "AM: "
        Me.LblEnvio.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtPreco4
        '
        Me.TxtPreco4.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtPreco4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPreco4.Location = New System.Drawing.Point(285, 80)
        Me.TxtPreco4.MaxLength = 30
        Me.TxtPreco4.Name = "TxtPreco4"
        Me.TxtPreco4.Size = New System.Drawing.Size(52, 22)
        Me.TxtPreco4.TabIndex = 114
        '
        'LblPreco4
        '
        Me.LblPreco4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPreco4.ForeColor = System.Drawing.Color.Black
        Me.LblPreco4.Location = New System.Drawing.Point(173, 82)
        Me.LblPreco4.Name = "LblPreco4"
        Me.LblPreco4.Size = New System.Drawing.Size(109, 17)
        Me.LblPreco4.TabIndex = 141
        Me.LblPreco4.Text = "Preço 4"
        Me.LblPreco4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtPreco3
        '
        Me.TxtPreco3.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtPreco3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPreco3.Location = New System.Drawing.Point(285, 52)
        Me.TxtPreco3.MaxLength = 30
        Me.TxtPreco3.Name = "TxtPreco3"
        Me.TxtPreco3.Size = New System.Drawing.Size(52, 22)
        Me.TxtPreco3.TabIndex = 113
        '
        'LblPreco3
        '
        Me.LblPreco3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPreco3.ForeColor = System.Drawing.Color.Black
        Me.LblPreco3.Location = New System.Drawing.Point(173, 54)
        Me.LblPreco3.Name = "LblPreco3"
        Me.LblPreco3.Size = New System.Drawing.Size(109, 17)
        Me.LblPreco3.TabIndex = 139
        Me.LblPreco3.Text = "Preço 3"
        Me.LblPreco3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtPreco2
        '
        Me.TxtPreco2.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtPreco2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPreco2.Location = New System.Drawing.Point(119, 80)
        Me.TxtPreco2.MaxLength = 30
        Me.TxtPreco2.Name = "TxtPreco2"
        Me.TxtPreco2.Size = New System.Drawing.Size(52, 22)
        Me.TxtPreco2.TabIndex = 112
        '
        'LblPreco2
        '
        Me.LblPreco2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPreco2.ForeColor = System.Drawing.Color.Black
        Me.LblPreco2.Location = New System.Drawing.Point(6, 82)
        Me.LblPreco2.Name = "LblPreco2"
        Me.LblPreco2.Size = New System.Drawing.Size(109, 17)
        Me.LblPreco2.TabIndex = 137
        Me.LblPreco2.Text = "Preço 2"
        Me.LblPreco2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtPreco1
        '
        Me.TxtPreco1.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtPreco1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPreco1.Location = New System.Drawing.Point(119, 51)
        Me.TxtPreco1.MaxLength = 30
        Me.TxtPreco1.Name = "TxtPreco1"
        Me.TxtPreco1.Size = New System.Drawing.Size(52, 22)
        Me.TxtPreco1.TabIndex = 111
        '
        'LblPreco1
        '
        Me.LblPreco1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPreco1.ForeColor = System.Drawing.Color.Black
        Me.LblPreco1.Location = New System.Drawing.Point(7, 54)
        Me.LblPreco1.Name = "LblPreco1"
        Me.LblPreco1.Size = New System.Drawing.Size(109, 17)
        Me.LblPreco1.TabIndex = 135
        Me.LblPreco1.Text = "Preço 1"
        Me.LblPreco1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ChkEnviarPreco
        '
        Me.ChkEnviarPreco.AutoSize = True
        Me.ChkEnviarPreco.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkEnviarPreco.Location = New System.Drawing.Point(395, 19)
        Me.ChkEnviarPreco.Name = "ChkEnviarPreco"
        Me.ChkEnviarPreco.Size = New System.Drawing.Size(107, 19)
        Me.ChkEnviarPreco.TabIndex = 110
        Me.ChkEnviarPreco.Text = "Enviar Preço"
        Me.ChkEnviarPreco.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkEnviarPreco.UseVisualStyleBackColor = True
        '
        'TxtCDecimais
        '
        Me.TxtCDecimais.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtCDecimais.Enabled = False
        Me.TxtCDecimais.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCDecimais.Location = New System.Drawing.Point(121, 231)
        Me.TxtCDecimais.MaxLength = 30
        Me.TxtCDecimais.Name = "TxtCDecimais"
        Me.TxtCDecimais.Size = New System.Drawing.Size(85, 22)
        Me.TxtCDecimais.TabIndex = 110
        Me.TxtCDecimais.Visible = False
        '
        'LblCDecimais
        '
        Me.LblCDecimais.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCDecimais.ForeColor = System.Drawing.Color.Black
        Me.LblCDecimais.Location = New System.Drawing.Point(7, 233)
        Me.LblCDecimais.Name = "LblCDecimais"
        Me.LblCDecimais.Size = New System.Drawing.Size(109, 17)
        Me.LblCDecimais.TabIndex = 141
        Me.LblCDecimais.Text = "C. Decimais"
        Me.LblCDecimais.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblCDecimais.Visible = False
        '
        'TxtNIsencao
        '
        Me.TxtNIsencao.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtNIsencao.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNIsencao.Location = New System.Drawing.Point(380, 175)
        Me.TxtNIsencao.MaxLength = 30
        Me.TxtNIsencao.Name = "TxtNIsencao"
        Me.TxtNIsencao.Size = New System.Drawing.Size(52, 22)
        Me.TxtNIsencao.TabIndex = 108
        '
        'LblIsencao
        '
        Me.LblIsencao.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIsencao.ForeColor = System.Drawing.Color.Black
        Me.LblIsencao.Location = New System.Drawing.Point(273, 177)
        Me.LblIsencao.Name = "LblIsencao"
        Me.LblIsencao.Size = New System.Drawing.Size(101, 16)
        Me.LblIsencao.TabIndex = 139
        Me.LblIsencao.Text = "Nº Isen. "
        Me.LblIsencao.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtUnidade
        '
        Me.TxtUnidade.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtUnidade.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtUnidade.Location = New System.Drawing.Point(154, 200)
        Me.TxtUnidade.MaxLength = 30
        Me.TxtUnidade.Name = "TxtUnidade"
        Me.TxtUnidade.Size = New System.Drawing.Size(52, 22)
        Me.TxtUnidade.TabIndex = 109
        '
        'LblUnidade
        '
        Me.LblUnidade.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUnidade.ForeColor = System.Drawing.Color.Black
        Me.LblUnidade.Location = New System.Drawing.Point(7, 205)
        Me.LblUnidade.Name = "LblUnidade"
        Me.LblUnidade.Size = New System.Drawing.Size(109, 17)
        Me.LblUnidade.TabIndex = 137
        Me.LblUnidade.Text = "Unidade"
        Me.LblUnidade.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtIVA
        '
        Me.TxtIVA.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtIVA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIVA.Location = New System.Drawing.Point(154, 172)
        Me.TxtIVA.MaxLength = 30
        Me.TxtIVA.Name = "TxtIVA"
        Me.TxtIVA.Size = New System.Drawing.Size(52, 22)
        Me.TxtIVA.TabIndex = 107
        '
        'LblIva
        '
        Me.LblIva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIva.ForeColor = System.Drawing.Color.Black
        Me.LblIva.Location = New System.Drawing.Point(7, 177)
        Me.LblIva.Name = "LblIva"
        Me.LblIva.Size = New System.Drawing.Size(109, 17)
        Me.LblIva.TabIndex = 135
        Me.LblIva.Text = "IVA"
        Me.LblIva.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtFamilia
        '
        Me.TxtFamilia.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtFamilia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFamilia.Location = New System.Drawing.Point(154, 144)
        Me.TxtFamilia.MaxLength = 30
        Me.TxtFamilia.Name = "TxtFamilia"
        Me.TxtFamilia.Size = New System.Drawing.Size(52, 22)
        Me.TxtFamilia.TabIndex = 106
        '
        'LblFamilia
        '
        Me.LblFamilia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFamilia.ForeColor = System.Drawing.Color.Black
        Me.LblFamilia.Location = New System.Drawing.Point(7, 149)
        Me.LblFamilia.Name = "LblFamilia"
        Me.LblFamilia.Size = New System.Drawing.Size(109, 17)
        Me.LblFamilia.TabIndex = 133
        Me.LblFamilia.Text = "Família"
        Me.LblFamilia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtEAN
        '
        Me.TxtEAN.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtEAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEAN.Location = New System.Drawing.Point(121, 119)
        Me.TxtEAN.MaxLength = 30
        Me.TxtEAN.Name = "TxtEAN"
        Me.TxtEAN.Size = New System.Drawing.Size(311, 22)
        Me.TxtEAN.TabIndex = 105
        '
        'LblEAN
        '
        Me.LblEAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEAN.ForeColor = System.Drawing.Color.Black
        Me.LblEAN.Location = New System.Drawing.Point(7, 121)
        Me.LblEAN.Name = "LblEAN"
        Me.LblEAN.Size = New System.Drawing.Size(109, 17)
        Me.LblEAN.TabIndex = 131
        Me.LblEAN.Text = "C. EAN"
        Me.LblEAN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtNome2
        '
        Me.TxtNome2.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtNome2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNome2.Location = New System.Drawing.Point(121, 91)
        Me.TxtNome2.MaxLength = 30
        Me.TxtNome2.Name = "TxtNome2"
        Me.TxtNome2.Size = New System.Drawing.Size(311, 22)
        Me.TxtNome2.TabIndex = 104
        '
        'LblNome2
        '
        Me.LblNome2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNome2.ForeColor = System.Drawing.Color.Black
        Me.LblNome2.Location = New System.Drawing.Point(7, 93)
        Me.LblNome2.Name = "LblNome2"
        Me.LblNome2.Size = New System.Drawing.Size(109, 17)
        Me.LblNome2.TabIndex = 129
        Me.LblNome2.Text = "Nome 2"
        Me.LblNome2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ChkEnviar
        '
        Me.ChkEnviar.AutoSize = True
        Me.ChkEnviar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkEnviar.Location = New System.Drawing.Point(440, 9)
        Me.ChkEnviar.Name = "ChkEnviar"
        Me.ChkEnviar.Size = New System.Drawing.Size(66, 19)
        Me.ChkEnviar.TabIndex = 128
        Me.ChkEnviar.Text = "Enviar"
        Me.ChkEnviar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkEnviar.UseVisualStyleBackColor = True
        '
        'TxtNome
        '
        Me.TxtNome.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtNome.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNome.Location = New System.Drawing.Point(121, 63)
        Me.TxtNome.MaxLength = 30
        Me.TxtNome.Name = "TxtNome"
        Me.TxtNome.Size = New System.Drawing.Size(311, 22)
        Me.TxtNome.TabIndex = 103
        '
        'TxtCodigo
        '
        Me.TxtCodigo.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtCodigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodigo.Location = New System.Drawing.Point(121, 35)
        Me.TxtCodigo.MaxLength = 20
        Me.TxtCodigo.Name = "TxtCodigo"
        Me.TxtCodigo.Size = New System.Drawing.Size(156, 22)
        Me.TxtCodigo.TabIndex = 102
        '
        'LblNome
        '
        Me.LblNome.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNome.ForeColor = System.Drawing.Color.Black
        Me.LblNome.Location = New System.Drawing.Point(7, 65)
        Me.LblNome.Name = "LblNome"
        Me.LblNome.Size = New System.Drawing.Size(109, 17)
        Me.LblNome.TabIndex = 101
        Me.LblNome.Text = "Nome"
        Me.LblNome.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblCodigo
        '
        Me.LblCodigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.ForeColor = System.Drawing.Color.Black
        Me.LblCodigo.Location = New System.Drawing.Point(7, 37)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(109, 17)
        Me.LblCodigo.TabIndex = 100
        Me.LblCodigo.Text = "Código"
        Me.LblCodigo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GBPrecosMargem4)
        Me.TabPage2.Controls.Add(Me.GBPrecosMargem3)
        Me.TabPage2.Controls.Add(Me.GBPrecosMargem2)
        Me.TabPage2.Controls.Add(Me.GBPrecosMargem1)
        Me.TabPage2.Controls.Add(Me.GBPrecosFornecedor)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(514, 408)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "   PREÇOS   "
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GBPrecosMargem4
        '
        Me.GBPrecosMargem4.Controls.Add(Me.BtnMargem4)
        Me.GBPrecosMargem4.Controls.Add(Me.LblindicaP4)
        Me.GBPrecosMargem4.Controls.Add(Me.TxtPSIVA4)
        Me.GBPrecosMargem4.Controls.Add(Me.LblPSIVA4)
        Me.GBPrecosMargem4.Controls.Add(Me.TxtMargem4)
        Me.GBPrecosMargem4.Controls.Add(Me.LblMargem4)
        Me.GBPrecosMargem4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GBPrecosMargem4.Location = New System.Drawing.Point(3, 323)
        Me.GBPrecosMargem4.Name = "GBPrecosMargem4"
        Me.GBPrecosMargem4.Size = New System.Drawing.Size(508, 80)
        Me.GBPrecosMargem4.TabIndex = 4
        Me.GBPrecosMargem4.TabStop = False
        '
        'BtnMargem4
        '
        Me.BtnMargem4.Enabled = False
        Me.BtnMargem4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMargem4.Location = New System.Drawing.Point(312, 31)
        Me.BtnMargem4.Name = "BtnMargem4"
        Me.BtnMargem4.Size = New System.Drawing.Size(88, 41)
        Me.BtnMargem4.TabIndex = 119
        Me.BtnMargem4.Text = "0"
        Me.BtnMargem4.UseVisualStyleBackColor = True
        '
        'LblindicaP4
        '
        Me.LblindicaP4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblindicaP4.ForeColor = System.Drawing.Color.Black
        Me.LblindicaP4.Location = New System.Drawing.Point(312, 11)
        Me.LblindicaP4.Name = "LblindicaP4"
        Me.LblindicaP4.Size = New System.Drawing.Size(88, 17)
        Me.LblindicaP4.TabIndex = 118
        Me.LblindicaP4.Text = "Preço 4"
        Me.LblindicaP4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtPSIVA4
        '
        Me.TxtPSIVA4.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtPSIVA4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPSIVA4.Location = New System.Drawing.Point(120, 50)
        Me.TxtPSIVA4.MaxLength = 15
        Me.TxtPSIVA4.Name = "TxtPSIVA4"
        Me.TxtPSIVA4.Size = New System.Drawing.Size(71, 22)
        Me.TxtPSIVA4.TabIndex = 117
        '
        'LblPSIVA4
        '
        Me.LblPSIVA4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPSIVA4.ForeColor = System.Drawing.Color.Black
        Me.LblPSIVA4.Location = New System.Drawing.Point(4, 52)
        Me.LblPSIVA4.Name = "LblPSIVA4"
        Me.LblPSIVA4.Size = New System.Drawing.Size(109, 17)
        Me.LblPSIVA4.TabIndex = 116
        Me.LblPSIVA4.Text = "P. s/ I.V.A"
        Me.LblPSIVA4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtMargem4
        '
        Me.TxtMargem4.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtMargem4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMargem4.Location = New System.Drawing.Point(120, 22)
        Me.TxtMargem4.MaxLength = 15
        Me.TxtMargem4.Name = "TxtMargem4"
        Me.TxtMargem4.Size = New System.Drawing.Size(71, 22)
        Me.TxtMargem4.TabIndex = 115
        '
        'LblMargem4
        '
        Me.LblMargem4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMargem4.ForeColor = System.Drawing.Color.Black
        Me.LblMargem4.Location = New System.Drawing.Point(5, 24)
        Me.LblMargem4.Name = "LblMargem4"
        Me.LblMargem4.Size = New System.Drawing.Size(109, 17)
        Me.LblMargem4.TabIndex = 114
        Me.LblMargem4.Text = "Margem"
        Me.LblMargem4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GBPrecosMargem3
        '
        Me.GBPrecosMargem3.Controls.Add(Me.BtnMargem3)
        Me.GBPrecosMargem3.Controls.Add(Me.LblindicaP3)
        Me.GBPrecosMargem3.Controls.Add(Me.TxtPSIVA3)
        Me.GBPrecosMargem3.Controls.Add(Me.LblPSIVA3)
        Me.GBPrecosMargem3.Controls.Add(Me.TxtMargem3)
        Me.GBPrecosMargem3.Controls.Add(Me.LblMargem3)
        Me.GBPrecosMargem3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GBPrecosMargem3.Location = New System.Drawing.Point(3, 243)
        Me.GBPrecosMargem3.Name = "GBPrecosMargem3"
        Me.GBPrecosMargem3.Size = New System.Drawing.Size(508, 80)
        Me.GBPrecosMargem3.TabIndex = 3
        Me.GBPrecosMargem3.TabStop = False
        '
        'BtnMargem3
        '
        Me.BtnMargem3.Enabled = False
        Me.BtnMargem3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMargem3.Location = New System.Drawing.Point(312, 29)
        Me.BtnMargem3.Name = "BtnMargem3"
        Me.BtnMargem3.Size = New System.Drawing.Size(88, 41)
        Me.BtnMargem3.TabIndex = 119
        Me.BtnMargem3.Text = "0"
        Me.BtnMargem3.UseVisualStyleBackColor = True
        '
        'LblindicaP3
        '
        Me.LblindicaP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblindicaP3.ForeColor = System.Drawing.Color.Black
        Me.LblindicaP3.Location = New System.Drawing.Point(312, 9)
        Me.LblindicaP3.Name = "LblindicaP3"
        Me.LblindicaP3.Size = New System.Drawing.Size(88, 17)
        Me.LblindicaP3.TabIndex = 118
        Me.LblindicaP3.Text = "Preço 3"
        Me.LblindicaP3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtPSIVA3
        '
        Me.TxtPSIVA3.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtPSIVA3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPSIVA3.Location = New System.Drawing.Point(120, 47)
        Me.TxtPSIVA3.MaxLength = 15
        Me.TxtPSIVA3.Name = "TxtPSIVA3"
        Me.TxtPSIVA3.Size = New System.Drawing.Size(71, 22)
        Me.TxtPSIVA3.TabIndex = 117
        '
        'LblPSIVA3
        '
        Me.LblPSIVA3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPSIVA3.ForeColor = System.Drawing.Color.Black
        Me.LblPSIVA3.Location = New System.Drawing.Point(4, 49)
        Me.LblPSIVA3.Name = "LblPSIVA3"
        Me.LblPSIVA3.Size = New System.Drawing.Size(109, 17)
        Me.LblPSIVA3.TabIndex = 116
        Me.LblPSIVA3.Text = "P. s/ I.V.A"
        Me.LblPSIVA3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtMargem3
        '
        Me.TxtMargem3.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtMargem3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMargem3.Location = New System.Drawing.Point(120, 19)
        Me.TxtMargem3.MaxLength = 15
        Me.TxtMargem3.Name = "TxtMargem3"
        Me.TxtMargem3.Size = New System.Drawing.Size(71, 22)
        Me.TxtMargem3.TabIndex = 115
        '
        'LblMargem3
        '
        Me.LblMargem3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMargem3.ForeColor = System.Drawing.Color.Black
        Me.LblMargem3.Location = New System.Drawing.Point(5, 21)
        Me.LblMargem3.Name = "LblMargem3"
        Me.LblMargem3.Size = New System.Drawing.Size(109, 17)
        Me.LblMargem3.TabIndex = 114
        Me.LblMargem3.Text = "Margem"
        Me.LblMargem3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GBPrecosMargem2
        '
        Me.GBPrecosMargem2.Controls.Add(Me.BtnMargem2)
        Me.GBPrecosMargem2.Controls.Add(Me.LblindicaP2)
        Me.GBPrecosMargem2.Controls.Add(Me.TxtPSIVA2)
        Me.GBPrecosMargem2.Controls.Add(Me.LblPSIVA2)
        Me.GBPrecosMargem2.Controls.Add(Me.TxtMargem2)
        Me.GBPrecosMargem2.Controls.Add(Me.LblMargem2)
        Me.GBPrecosMargem2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GBPrecosMargem2.Location = New System.Drawing.Point(3, 163)
        Me.GBPrecosMargem2.Name = "GBPrecosMargem2"
        Me.GBPrecosMargem2.Size = New System.Drawing.Size(508, 80)
        Me.GBPrecosMargem2.TabIndex = 2
        Me.GBPrecosMargem2.TabStop = False
        '
        'BtnMargem2
        '
        Me.BtnMargem2.Enabled = False
        Me.BtnMargem2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMargem2.Location = New System.Drawing.Point(312, 28)
        Me.BtnMargem2.Name = "BtnMargem2"
        Me.BtnMargem2.Size = New System.Drawing.Size(88, 41)
        Me.BtnMargem2.TabIndex = 119
        Me.BtnMargem2.Text = "0"
        Me.BtnMargem2.UseVisualStyleBackColor = True
        '
        'LblindicaP2
        '
        Me.LblindicaP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblindicaP2.ForeColor = System.Drawing.Color.Black
        Me.LblindicaP2.Location = New System.Drawing.Point(312, 8)
        Me.LblindicaP2.Name = "LblindicaP2"
        Me.LblindicaP2.Size = New System.Drawing.Size(88, 17)
        Me.LblindicaP2.TabIndex = 118
        Me.LblindicaP2.Text = "Preço 2"
        Me.LblindicaP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtPSIVA2
        '
        Me.TxtPSIVA2.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtPSIVA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPSIVA2.Location = New System.Drawing.Point(120, 47)
        Me.TxtPSIVA2.MaxLength = 15
        Me.TxtPSIVA2.Name = "TxtPSIVA2"
        Me.TxtPSIVA2.Size = New System.Drawing.Size(71, 22)
        Me.TxtPSIVA2.TabIndex = 117
        '
        'LblPSIVA2
        '
        Me.LblPSIVA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPSIVA2.ForeColor = System.Drawing.Color.Black
        Me.LblPSIVA2.Location = New System.Drawing.Point(4, 49)
        Me.LblPSIVA2.Name = "LblPSIVA2"
        Me.LblPSIVA2.Size = New System.Drawing.Size(109, 17)
        Me.LblPSIVA2.TabIndex = 116
        Me.LblPSIVA2.Text = "P. s/ I.V.A"
        Me.LblPSIVA2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtMargem2
        '
        Me.TxtMargem2.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtMargem2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMargem2.Location = New System.Drawing.Point(120, 19)
        Me.TxtMargem2.MaxLength = 15
        Me.TxtMargem2.Name = "TxtMargem2"
        Me.TxtMargem2.Size = New System.Drawing.Size(71, 22)
        Me.TxtMargem2.TabIndex = 115
        '
        'LblMargem2
        '
        Me.LblMargem2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMargem2.ForeColor = System.Drawing.Color.Black
        Me.LblMargem2.Location = New System.Drawing.Point(5, 21)
        Me.LblMargem2.Name = "LblMargem2"
        Me.LblMargem2.Size = New System.Drawing.Size(109, 17)
        Me.LblMargem2.TabIndex = 114
        Me.LblMargem2.Text = "Margem"
        Me.LblMargem2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GBPrecosMargem1
        '
        Me.GBPrecosMargem1.Controls.Add(Me.BtnMargem1)
        Me.GBPrecosMargem1.Controls.Add(Me.LblindicaP1)
        Me.GBPrecosMargem1.Controls.Add(Me.TxtPSIVA1)
        Me.GBPrecosMargem1.Controls.Add(Me.LblPSIVA1)
        Me.GBPrecosMargem1.Controls.Add(Me.TxtMargem1)
        Me.GBPrecosMargem1.Controls.Add(Me.LblMargem1)
        Me.GBPrecosMargem1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GBPrecosMargem1.Location = New System.Drawing.Point(3, 83)
        Me.GBPrecosMargem1.Name = "GBPrecosMargem1"
        Me.GBPrecosMargem1.Size = New System.Drawing.Size(508, 80)
        Me.GBPrecosMargem1.TabIndex = 1
        Me.GBPrecosMargem1.TabStop = False
        '
        'BtnMargem1
        '
        Me.BtnMargem1.Enabled = False
        Me.BtnMargem1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMargem1.Location = New System.Drawing.Point(312, 28)
        Me.BtnMargem1.Name = "BtnMargem1"
        Me.BtnMargem1.Size = New System.Drawing.Size(88, 41)
        Me.BtnMargem1.TabIndex = 113
        Me.BtnMargem1.Text = "0"
        Me.BtnMargem1.UseVisualStyleBackColor = True
        '
        'LblindicaP1
        '
        Me.LblindicaP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblindicaP1.ForeColor = System.Drawing.Color.Black
        Me.LblindicaP1.Location = New System.Drawing.Point(312, 8)
        Me.LblindicaP1.Name = "LblindicaP1"
        Me.LblindicaP1.Size = New System.Drawing.Size(88, 17)
        Me.LblindicaP1.TabIndex = 112
        Me.LblindicaP1.Text = "Preço 1"
        Me.LblindicaP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtPSIVA1
        '
        Me.TxtPSIVA1.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtPSIVA1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPSIVA1.Location = New System.Drawing.Point(120, 47)
        Me.TxtPSIVA1.MaxLength = 15
        Me.TxtPSIVA1.Name = "TxtPSIVA1"
        Me.TxtPSIVA1.Size = New System.Drawing.Size(71, 22)
        Me.TxtPSIVA1.TabIndex = 111
        '
        'LblPSIVA1
        '
        Me.LblPSIVA1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPSIVA1.ForeColor = System.Drawing.Color.Black
        Me.LblPSIVA1.Location = New System.Drawing.Point(4, 49)
        Me.LblPSIVA1.Name = "LblPSIVA1"
        Me.LblPSIVA1.Size = New System.Drawing.Size(109, 17)
        Me.LblPSIVA1.TabIndex = 110
        Me.LblPSIVA1.Text = "P. s/ I.V.A"
        Me.LblPSIVA1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtMargem1
        '
        Me.TxtMargem1.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtMargem1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMargem1.Location = New System.Drawing.Point(120, 19)
        Me.TxtMargem1.MaxLength = 15
        Me.TxtMargem1.Name = "TxtMargem1"
        Me.TxtMargem1.Size = New System.Drawing.Size(71, 22)
        Me.TxtMargem1.TabIndex = 109
        '
        'LblMargem1
        '
        Me.LblMargem1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMargem1.ForeColor = System.Drawing.Color.Black
        Me.LblMargem1.Location = New System.Drawing.Point(5, 21)
        Me.LblMargem1.Name = "LblMargem1"
        Me.LblMargem1.Size = New System.Drawing.Size(109, 17)
        Me.LblMargem1.TabIndex = 108
        Me.LblMargem1.Text = "Margem"
        Me.LblMargem1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GBPrecosFornecedor
        '
        Me.GBPrecosFornecedor.Controls.Add(Me.PBFornecedor)
        Me.GBPrecosFornecedor.Controls.Add(Me.TxtCusto)
        Me.GBPrecosFornecedor.Controls.Add(Me.LblCusto)
        Me.GBPrecosFornecedor.Controls.Add(Me.TxtNomeFornecedor)
        Me.GBPrecosFornecedor.Controls.Add(Me.TxtCodFornecedor)
        Me.GBPrecosFornecedor.Controls.Add(Me.LblFornecedor)
        Me.GBPrecosFornecedor.Dock = System.Windows.Forms.DockStyle.Top
        Me.GBPrecosFornecedor.Location = New System.Drawing.Point(3, 3)
        Me.GBPrecosFornecedor.Name = "GBPrecosFornecedor"
        Me.GBPrecosFornecedor.Size = New System.Drawing.Size(508, 80)
        Me.GBPrecosFornecedor.TabIndex = 0
        Me.GBPrecosFornecedor.TabStop = False
        '
        'PBFornecedor
        '
        Me.PBFornecedor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBFornecedor.Image = CType(resources.GetObject("PBFornecedor.Image"), System.Drawing.Image)
        Me.PBFornecedor.Location = New System.Drawing.Point(403, 19)
        Me.PBFornecedor.Name = "PBFornecedor"
        Me.PBFornecedor.Size = New System.Drawing.Size(26, 22)
        Me.PBFornecedor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBFornecedor.TabIndex = 108
        Me.PBFornecedor.TabStop = False
        '
        'TxtCusto
        '
        Me.TxtCusto.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtCusto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCusto.Location = New System.Drawing.Point(120, 47)
        Me.TxtCusto.MaxLength = 15
        Me.TxtCusto.Name = "TxtCusto"
        Me.TxtCusto.Size = New System.Drawing.Size(71, 22)
        Me.TxtCusto.TabIndex = 107
        '
        'LblCusto
        '
        Me.LblCusto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCusto.ForeColor = System.Drawing.Color.Black
        Me.LblCusto.Location = New System.Drawing.Point(4, 49)
        Me.LblCusto.Name = "LblCusto"
        Me.LblCusto.Size = New System.Drawing.Size(109, 17)
        Me.LblCusto.TabIndex = 106
        Me.LblCusto.Text = "P. Custo"
        Me.LblCusto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtNomeFornecedor
        '
        Me.TxtNomeFornecedor.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtNomeFornecedor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNomeFornecedor.Location = New System.Drawing.Point(197, 19)
        Me.TxtNomeFornecedor.MaxLength = 15
        Me.TxtNomeFornecedor.Name = "TxtNomeFornecedor"
        Me.TxtNomeFornecedor.Size = New System.Drawing.Size(203, 22)
        Me.TxtNomeFornecedor.TabIndex = 105
        '
        'TxtCodFornecedor
        '
        Me.TxtCodFornecedor.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtCodFornecedor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodFornecedor.Location = New System.Drawing.Point(120, 19)
        Me.TxtCodFornecedor.MaxLength = 15
        Me.TxtCodFornecedor.Name = "TxtCodFornecedor"
        Me.TxtCodFornecedor.Size = New System.Drawing.Size(71, 22)
        Me.TxtCodFornecedor.TabIndex = 104
        '
        'LblFornecedor
        '
        Me.LblFornecedor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFornecedor.ForeColor = System.Drawing.Color.Black
        Me.LblFornecedor.Location = New System.Drawing.Point(5, 21)
        Me.LblFornecedor.Name = "LblFornecedor"
        Me.LblFornecedor.Size = New System.Drawing.Size(109, 17)
        Me.LblFornecedor.TabIndex = 103
        Me.LblFornecedor.Text = "Fornecedor"
        Me.LblFornecedor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.PBFoto)
        Me.TabPage3.Controls.Add(Me.LblDescNutrientes)
        Me.TabPage3.Controls.Add(Me.LblDescIngredientes)
        Me.TabPage3.Controls.Add(Me.ChkUnicaObs)
        Me.TabPage3.Controls.Add(Me.ChkConfirmarQtd)
        Me.TabPage3.Controls.Add(Me.ChkConfirmarPreco)
        Me.TabPage3.Controls.Add(Me.TxtImagem)
        Me.TabPage3.Controls.Add(Me.LblImagem)
        Me.TabPage3.Controls.Add(Me.TxtLote)
        Me.TabPage3.Controls.Add(Me.LblLote)
        Me.TabPage3.Controls.Add(Me.TxtDesconto)
        Me.TabPage3.Controls.Add(Me.LblDesconto)
        Me.TabPage3.Controls.Add(Me.TxtEtiqueta)
        Me.TabPage3.Controls.Add(Me.LblEtiqueta)
        Me.TabPage3.Controls.Add(Me.TxtQtdMax)
        Me.TabPage3.Controls.Add(Me.LblQtdMax)
        Me.TabPage3.Controls.Add(Me.TxtQtdDef)
        Me.TabPage3.Controls.Add(Me.LblQtdDef)
        Me.TabPage3.Controls.Add(Me.TxtQtdmin)
        Me.TabPage3.Controls.Add(Me.LblQtdMin)
        Me.TabPage3.Controls.Add(Me.TxtTaraPercentagem)
        Me.TabPage3.Controls.Add(Me.LbltaraPercentagem)
        Me.TabPage3.Controls.Add(Me.TxtTara)
        Me.TabPage3.Controls.Add(Me.LblTara)
        Me.TabPage3.Controls.Add(Me.TxtBalanca)
        Me.TabPage3.Controls.Add(Me.LblBalanca)
        Me.TabPage3.Controls.Add(Me.TxtNutrientes)
        Me.TabPage3.Controls.Add(Me.LblNutrientes)
        Me.TabPage3.Controls.Add(Me.TxtIngredientes)
        Me.TabPage3.Controls.Add(Me.LblIngredientes)
        Me.TabPage3.Controls.Add(Me.TxtValidade2)
        Me.TabPage3.Controls.Add(Me.LblValidade2)
        Me.TabPage3.Controls.Add(Me.TxtValidade1)
        Me.TabPage3.Controls.Add(Me.LblValidade1)
        Me.TabPage3.Controls.Add(Me.PBNutrientes)
        Me.TabPage3.Controls.Add(Me.PBIngredientes)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(514, 408)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "   OUTRAS   "
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'PBFoto
        '
        Me.PBFoto.BackColor = System.Drawing.Color.White
        Me.PBFoto.Image = CType(resources.GetObject("PBFoto.Image"), System.Drawing.Image)
        Me.PBFoto.Location = New System.Drawing.Point(362, 35)
        Me.PBFoto.Name = "PBFoto"
        Me.PBFoto.Size = New System.Drawing.Size(128, 128)
        Me.PBFoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBFoto.TabIndex = 169
        Me.PBFoto.TabStop = False
        '
        'LblDescNutrientes
        '
        Me.LblDescNutrientes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescNutrientes.ForeColor = System.Drawing.Color.Black
        Me.LblDescNutrientes.Location = New System.Drawing.Point(220, 96)
        Me.LblDescNutrientes.Name = "LblDescNutrientes"
        Me.LblDescNutrientes.Size = New System.Drawing.Size(101, 19)
        Me.LblDescNutrientes.TabIndex = 167
        Me.LblDescNutrientes.Text = " "
        Me.LblDescNutrientes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblDescIngredientes
        '
        Me.LblDescIngredientes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescIngredientes.ForeColor = System.Drawing.Color.Black
        Me.LblDescIngredientes.Location = New System.Drawing.Point(220, 70)
        Me.LblDescIngredientes.Name = "LblDescIngredientes"
        Me.LblDescIngredientes.Size = New System.Drawing.Size(101, 19)
        Me.LblDescIngredientes.TabIndex = 166
        Me.LblDescIngredientes.Text = " "
        Me.LblDescIngredientes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ChkUnicaObs
        '
        Me.ChkUnicaObs.AutoSize = True
        Me.ChkUnicaObs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkUnicaObs.Location = New System.Drawing.Point(338, 313)
        Me.ChkUnicaObs.Name = "ChkUnicaObs"
        Me.ChkUnicaObs.Size = New System.Drawing.Size(96, 19)
        Me.ChkUnicaObs.TabIndex = 165
        Me.ChkUnicaObs.Text = "Única Obs."
        Me.ChkUnicaObs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkUnicaObs.UseVisualStyleBackColor = True
        '
        'ChkConfirmarQtd
        '
        Me.ChkConfirmarQtd.AutoSize = True
        Me.ChkConfirmarQtd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkConfirmarQtd.Location = New System.Drawing.Point(338, 288)
        Me.ChkConfirmarQtd.Name = "ChkConfirmarQtd"
        Me.ChkConfirmarQtd.Size = New System.Drawing.Size(167, 19)
        Me.ChkConfirmarQtd.TabIndex = 164
        Me.ChkConfirmarQtd.Text = "Confirmar Quantidade"
        Me.ChkConfirmarQtd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkConfirmarQtd.UseVisualStyleBackColor = True
        '
        'ChkConfirmarPreco
        '
        Me.ChkConfirmarPreco.AutoSize = True
        Me.ChkConfirmarPreco.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkConfirmarPreco.Location = New System.Drawing.Point(338, 265)
        Me.ChkConfirmarPreco.Name = "ChkConfirmarPreco"
        Me.ChkConfirmarPreco.Size = New System.Drawing.Size(130, 19)
        Me.ChkConfirmarPreco.TabIndex = 163
        Me.ChkConfirmarPreco.Text = "Confirmar Preço"
        Me.ChkConfirmarPreco.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkConfirmarPreco.UseVisualStyleBackColor = True
        '
        'TxtImagem
        '
        Me.TxtImagem.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtImagem.Enabled = False
        Me.TxtImagem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtImagem.Location = New System.Drawing.Point(129, 373)
        Me.TxtImagem.MaxLength = 15
        Me.TxtImagem.Name = "TxtImagem"
        Me.TxtImagem.Size = New System.Drawing.Size(377, 22)
        Me.TxtImagem.TabIndex = 162
        '
        'LblImagem
        '
        Me.LblImagem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblImagem.ForeColor = System.Drawing.Color.Black
        Me.LblImagem.Location = New System.Drawing.Point(13, 373)
        Me.LblImagem.Name = "LblImagem"
        Me.LblImagem.Size = New System.Drawing.Size(109, 17)
        Me.LblImagem.TabIndex = 161
        Me.LblImagem.Text = "Imagem"
        Me.LblImagem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtLote
        '
        Me.TxtLote.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtLote.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtLote.Location = New System.Drawing.Point(129, 345)
        Me.TxtLote.MaxLength = 15
        Me.TxtLote.Name = "TxtLote"
        Me.TxtLote.Size = New System.Drawing.Size(377, 22)
        Me.TxtLote.TabIndex = 160
        '
        'LblLote
        '
        Me.LblLote.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLote.ForeColor = System.Drawing.Color.Black
        Me.LblLote.Location = New System.Drawing.Point(13, 345)
        Me.LblLote.Name = "LblLote"
        Me.LblLote.Size = New System.Drawing.Size(109, 17)
        Me.LblLote.TabIndex = 159
        Me.LblLote.Text = "Lote"
        Me.LblLote.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtDesconto
        '
        Me.TxtDesconto.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtDesconto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDesconto.Location = New System.Drawing.Point(129, 318)
        Me.TxtDesconto.MaxLength = 15
        Me.TxtDesconto.Name = "TxtDesconto"
        Me.TxtDesconto.Size = New System.Drawing.Size(192, 22)
        Me.TxtDesconto.TabIndex = 158
        '
        'LblDesconto
        '
        Me.LblDesconto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDesconto.ForeColor = System.Drawing.Color.Black
        Me.LblDesconto.Location = New System.Drawing.Point(13, 318)
        Me.LblDesconto.Name = "LblDesconto"
        Me.LblDesconto.Size = New System.Drawing.Size(109, 17)
        Me.LblDesconto.TabIndex = 157
        Me.LblDesconto.Text = "Desconto"
        Me.LblDesconto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtEtiqueta
        '
        Me.TxtEtiqueta.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtEtiqueta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEtiqueta.Location = New System.Drawing.Point(129, 290)
        Me.TxtEtiqueta.MaxLength = 15
        Me.TxtEtiqueta.Name = "TxtEtiqueta"
        Me.TxtEtiqueta.Size = New System.Drawing.Size(192, 22)
        Me.TxtEtiqueta.TabIndex = 156
        '
        'LblEtiqueta
        '
        Me.LblEtiqueta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEtiqueta.ForeColor = System.Drawing.Color.Black
        Me.LblEtiqueta.Location = New System.Drawing.Point(13, 290)
        Me.LblEtiqueta.Name = "LblEtiqueta"
        Me.LblEtiqueta.Size = New System.Drawing.Size(109, 17)
        Me.LblEtiqueta.TabIndex = 155
        Me.LblEtiqueta.Text = "Etiqueta"
        Me.LblEtiqueta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtQtdMax
        '
        Me.TxtQtdMax.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtQtdMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtQtdMax.Location = New System.Drawing.Point(129, 263)
        Me.TxtQtdMax.MaxLength = 15
        Me.TxtQtdMax.Name = "TxtQtdMax"
        Me.TxtQtdMax.Size = New System.Drawing.Size(192, 22)
        Me.TxtQtdMax.TabIndex = 154
        '
        'LblQtdMax
        '
        Me.LblQtdMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblQtdMax.ForeColor = System.Drawing.Color.Black
        Me.LblQtdMax.Location = New System.Drawing.Point(13, 263)
        Me.LblQtdMax.Name = "LblQtdMax"
        Me.LblQtdMax.Size = New System.Drawing.Size(109, 17)
        Me.LblQtdMax.TabIndex = 153
        Me.LblQtdMax.Text = "Qtd. Max."
        Me.LblQtdMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtQtdDef
        '
        Me.TxtQtdDef.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtQtdDef.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtQtdDef.Location = New System.Drawing.Point(129, 235)
        Me.TxtQtdDef.MaxLength = 15
        Me.TxtQtdDef.Name = "TxtQtdDef"
        Me.TxtQtdDef.Size = New System.Drawing.Size(192, 22)
        Me.TxtQtdDef.TabIndex = 152
        '
        'LblQtdDef
        '
        Me.LblQtdDef.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblQtdDef.ForeColor = System.Drawing.Color.Black
        Me.LblQtdDef.Location = New System.Drawing.Point(13, 235)
        Me.LblQtdDef.Name = "LblQtdDef"
        Me.LblQtdDef.Size = New System.Drawing.Size(109, 17)
        Me.LblQtdDef.TabIndex = 151
        Me.LblQtdDef.Text = "Qtd. Defeito"
        Me.LblQtdDef.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtQtdmin
        '
        Me.TxtQtdmin.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtQtdmin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtQtdmin.Location = New System.Drawing.Point(129, 208)
        Me.TxtQtdmin.MaxLength = 15
        Me.TxtQtdmin.Name = "TxtQtdmin"
        Me.TxtQtdmin.Size = New System.Drawing.Size(192, 22)
        Me.TxtQtdmin.TabIndex = 150
        '
        'LblQtdMin
        '
        Me.LblQtdMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblQtdMin.ForeColor = System.Drawing.Color.Black
        Me.LblQtdMin.Location = New System.Drawing.Point(13, 208)
        Me.LblQtdMin.Name = "LblQtdMin"
        Me.LblQtdMin.Size = New System.Drawing.Size(109, 17)
        Me.LblQtdMin.TabIndex = 149
        Me.LblQtdMin.Text = "Qtd. Min."
        Me.LblQtdMin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtTaraPercentagem
        '
        Me.TxtTaraPercentagem.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtTaraPercentagem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTaraPercentagem.Location = New System.Drawing.Point(129, 180)
        Me.TxtTaraPercentagem.MaxLength = 2
        Me.TxtTaraPercentagem.Name = "TxtTaraPercentagem"
        Me.TxtTaraPercentagem.Size = New System.Drawing.Size(192, 22)
        Me.TxtTaraPercentagem.TabIndex = 148
        '
        'LbltaraPercentagem
        '
        Me.LbltaraPercentagem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbltaraPercentagem.ForeColor = System.Drawing.Color.Black
        Me.LbltaraPercentagem.Location = New System.Drawing.Point(13, 180)
        Me.LbltaraPercentagem.Name = "LbltaraPercentagem"
        Me.LbltaraPercentagem.Size = New System.Drawing.Size(109, 17)
        Me.LbltaraPercentagem.TabIndex = 147
        Me.LbltaraPercentagem.Text = "Tara %"
        Me.LbltaraPercentagem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtTara
        '
        Me.TxtTara.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtTara.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTara.Location = New System.Drawing.Point(129, 153)
        Me.TxtTara.MaxLength = 15
        Me.TxtTara.Name = "TxtTara"
        Me.TxtTara.Size = New System.Drawing.Size(192, 22)
        Me.TxtTara.TabIndex = 114
        '
        'LblTara
        '
        Me.LblTara.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTara.ForeColor = System.Drawing.Color.Black
        Me.LblTara.Location = New System.Drawing.Point(13, 153)
        Me.LblTara.Name = "LblTara"
        Me.LblTara.Size = New System.Drawing.Size(109, 17)
        Me.LblTara.TabIndex = 113
        Me.LblTara.Text = "Tara"
        Me.LblTara.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtBalanca
        '
        Me.TxtBalanca.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtBalanca.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBalanca.Location = New System.Drawing.Point(129, 125)
        Me.TxtBalanca.MaxLength = 15
        Me.TxtBalanca.Name = "TxtBalanca"
        Me.TxtBalanca.Size = New System.Drawing.Size(192, 22)
        Me.TxtBalanca.TabIndex = 112
        '
        'LblBalanca
        '
        Me.LblBalanca.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBalanca.ForeColor = System.Drawing.Color.Black
        Me.LblBalanca.Location = New System.Drawing.Point(13, 125)
        Me.LblBalanca.Name = "LblBalanca"
        Me.LblBalanca.Size = New System.Drawing.Size(109, 17)
        Me.LblBalanca.TabIndex = 111
        Me.LblBalanca.Text = "Balança"
        Me.LblBalanca.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtNutrientes
        '
        Me.TxtNutrientes.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtNutrientes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNutrientes.Location = New System.Drawing.Point(161, 96)
        Me.TxtNutrientes.MaxLength = 15
        Me.TxtNutrientes.Name = "TxtNutrientes"
        Me.TxtNutrientes.Size = New System.Drawing.Size(53, 22)
        Me.TxtNutrientes.TabIndex = 110
        '
        'LblNutrientes
        '
        Me.LblNutrientes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNutrientes.ForeColor = System.Drawing.Color.Black
        Me.LblNutrientes.Location = New System.Drawing.Point(13, 97)
        Me.LblNutrientes.Name = "LblNutrientes"
        Me.LblNutrientes.Size = New System.Drawing.Size(109, 17)
        Me.LblNutrientes.TabIndex = 109
        Me.LblNutrientes.Text = "Nutrientes"
        Me.LblNutrientes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtIngredientes
        '
        Me.TxtIngredientes.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtIngredientes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIngredientes.Location = New System.Drawing.Point(161, 68)
        Me.TxtIngredientes.MaxLength = 15
        Me.TxtIngredientes.Name = "TxtIngredientes"
        Me.TxtIngredientes.Size = New System.Drawing.Size(53, 22)
        Me.TxtIngredientes.TabIndex = 108
        '
        'LblIngredientes
        '
        Me.LblIngredientes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIngredientes.ForeColor = System.Drawing.Color.Black
        Me.LblIngredientes.Location = New System.Drawing.Point(13, 69)
        Me.LblIngredientes.Name = "LblIngredientes"
        Me.LblIngredientes.Size = New System.Drawing.Size(109, 17)
        Me.LblIngredientes.TabIndex = 107
        Me.LblIngredientes.Text = "Ingredientes"
        Me.LblIngredientes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtValidade2
        '
        Me.TxtValidade2.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtValidade2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtValidade2.Location = New System.Drawing.Point(129, 41)
        Me.TxtValidade2.MaxLength = 15
        Me.TxtValidade2.Name = "TxtValidade2"
        Me.TxtValidade2.Size = New System.Drawing.Size(192, 22)
        Me.TxtValidade2.TabIndex = 106
        '
        'LblValidade2
        '
        Me.LblValidade2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblValidade2.ForeColor = System.Drawing.Color.Black
        Me.LblValidade2.Location = New System.Drawing.Point(13, 41)
        Me.LblValidade2.Name = "LblValidade2"
        Me.LblValidade2.Size = New System.Drawing.Size(109, 17)
        Me.LblValidade2.TabIndex = 105
        Me.LblValidade2.Text = "Validade 2"
        Me.LblValidade2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtValidade1
        '
        Me.TxtValidade1.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtValidade1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtValidade1.Location = New System.Drawing.Point(129, 13)
        Me.TxtValidade1.MaxLength = 15
        Me.TxtValidade1.Name = "TxtValidade1"
        Me.TxtValidade1.Size = New System.Drawing.Size(192, 22)
        Me.TxtValidade1.TabIndex = 104
        '
        'LblValidade1
        '
        Me.LblValidade1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblValidade1.ForeColor = System.Drawing.Color.Black
        Me.LblValidade1.Location = New System.Drawing.Point(13, 13)
        Me.LblValidade1.Name = "LblValidade1"
        Me.LblValidade1.Size = New System.Drawing.Size(109, 17)
        Me.LblValidade1.TabIndex = 103
        Me.LblValidade1.Text = "Validade 1"
        Me.LblValidade1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PBNutrientes
        '
        Me.PBNutrientes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBNutrientes.Image = CType(resources.GetObject("PBNutrientes.Image"), System.Drawing.Image)
        Me.PBNutrientes.Location = New System.Drawing.Point(129, 96)
        Me.PBNutrientes.Name = "PBNutrientes"
        Me.PBNutrientes.Size = New System.Drawing.Size(26, 22)
        Me.PBNutrientes.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBNutrientes.TabIndex = 146
        Me.PBNutrientes.TabStop = False
        '
        'PBIngredientes
        '
        Me.PBIngredientes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBIngredientes.Image = CType(resources.GetObject("PBIngredientes.Image"), System.Drawing.Image)
        Me.PBIngredientes.Location = New System.Drawing.Point(129, 68)
        Me.PBIngredientes.Name = "PBIngredientes"
        Me.PBIngredientes.Size = New System.Drawing.Size(26, 22)
        Me.PBIngredientes.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBIngredientes.TabIndex = 145
        Me.PBIngredientes.TabStop = False
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.ChkApagarStock)
        Me.TabPage4.Controls.Add(Me.ChkRegistarHStock)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(514, 408)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "   LOCAL   "
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'ChkApagarStock
        '
        Me.ChkApagarStock.AutoSize = True
        Me.ChkApagarStock.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkApagarStock.Location = New System.Drawing.Point(21, 39)
        Me.ChkApagarStock.Name = "ChkApagarStock"
        Me.ChkApagarStock.Size = New System.Drawing.Size(110, 19)
        Me.ChkApagarStock.TabIndex = 166
        Me.ChkApagarStock.Text = "Apagar Stock"
        Me.ChkApagarStock.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkApagarStock.UseVisualStyleBackColor = True
        '
        'ChkRegistarHStock
        '
        Me.ChkRegistarHStock.AutoSize = True
        Me.ChkRegistarHStock.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkRegistarHStock.Location = New System.Drawing.Point(21, 16)
        Me.ChkRegistarHStock.Name = "ChkRegistarHStock"
        Me.ChkRegistarHStock.Size = New System.Drawing.Size(180, 19)
        Me.ChkRegistarHStock.TabIndex = 165
        Me.ChkRegistarHStock.Text = "Registar Histórico Stock"
        Me.ChkRegistarHStock.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkRegistarHStock.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox2)
        Me.TabPage5.Controls.Add(Me.GroupBox1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(514, 408)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "   COD. BARRAS   "
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TxtIDCBarras)
        Me.GroupBox2.Controls.Add(Me.Panel9)
        Me.GroupBox2.Controls.Add(Me.LblNomeArtCodbarras)
        Me.GroupBox2.Controls.Add(Me.TxtQtdCodBarras)
        Me.GroupBox2.Controls.Add(Me.LblQtdCodBarras)
        Me.GroupBox2.Controls.Add(Me.TxtDescCodBarras)
        Me.GroupBox2.Controls.Add(Me.TxtCodBarras)
        Me.GroupBox2.Controls.Add(Me.LblDescCBarras)
        Me.GroupBox2.Controls.Add(Me.LblCodBarras)
        Me.GroupBox2.Controls.Add(Me.ChkEnviarCBarras)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox2.Location = New System.Drawing.Point(0, 238)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(514, 170)
        Me.GroupBox2.TabIndex = 144
        Me.GroupBox2.TabStop = False
        '
        'TxtIDCBarras
        '
        Me.TxtIDCBarras.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtIDCBarras.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIDCBarras.Location = New System.Drawing.Point(412, 24)
        Me.TxtIDCBarras.MaxLength = 3
        Me.TxtIDCBarras.Name = "TxtIDCBarras"
        Me.TxtIDCBarras.Size = New System.Drawing.Size(34, 22)
        Me.TxtIDCBarras.TabIndex = 139
        Me.TxtIDCBarras.Visible = False
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Panel9.Controls.Add(Me.PBEliminarCBarras)
        Me.Panel9.Controls.Add(Me.PBGuardarCBarras)
        Me.Panel9.Controls.Add(Me.PBAdicionarCBarras)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel9.Location = New System.Drawing.Point(461, 16)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(50, 151)
        Me.Panel9.TabIndex = 138
        '
        'PBEliminarCBarras
        '
        Me.PBEliminarCBarras.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBEliminarCBarras.Image = CType(resources.GetObject("PBEliminarCBarras.Image"), System.Drawing.Image)
        Me.PBEliminarCBarras.Location = New System.Drawing.Point(8, 106)
        Me.PBEliminarCBarras.Name = "PBEliminarCBarras"
        Me.PBEliminarCBarras.Size = New System.Drawing.Size(34, 35)
        Me.PBEliminarCBarras.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBEliminarCBarras.TabIndex = 23
        Me.PBEliminarCBarras.TabStop = False
        '
        'PBGuardarCBarras
        '
        Me.PBGuardarCBarras.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBGuardarCBarras.Image = CType(resources.GetObject("PBGuardarCBarras.Image"), System.Drawing.Image)
        Me.PBGuardarCBarras.Location = New System.Drawing.Point(8, 58)
        Me.PBGuardarCBarras.Name = "PBGuardarCBarras"
        Me.PBGuardarCBarras.Size = New System.Drawing.Size(34, 35)
        Me.PBGuardarCBarras.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBGuardarCBarras.TabIndex = 22
        Me.PBGuardarCBarras.TabStop = False
        '
        'PBAdicionarCBarras
        '
        Me.PBAdicionarCBarras.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBAdicionarCBarras.Image = CType(resources.GetObject("PBAdicionarCBarras.Image"), System.Drawing.Image)
        Me.PBAdicionarCBarras.Location = New System.Drawing.Point(8, 9)
        Me.PBAdicionarCBarras.Name = "PBAdicionarCBarras"
        Me.PBAdicionarCBarras.Size = New System.Drawing.Size(34, 35)
        Me.PBAdicionarCBarras.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBAdicionarCBarras.TabIndex = 21
        Me.PBAdicionarCBarras.TabStop = False
        '
        'LblNomeArtCodbarras
        '
        Me.LblNomeArtCodbarras.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomeArtCodbarras.ForeColor = System.Drawing.Color.Black
        Me.LblNomeArtCodbarras.Location = New System.Drawing.Point(8, 26)
        Me.LblNomeArtCodbarras.Name = "LblNomeArtCodbarras"
        Me.LblNomeArtCodbarras.Size = New System.Drawing.Size(498, 18)
        Me.LblNomeArtCodbarras.TabIndex = 137
        Me.LblNomeArtCodbarras.Text = "NOME DO ARTIGO"
        Me.LblNomeArtCodbarras.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtQtdCodBarras
        '
        Me.TxtQtdCodBarras.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtQtdCodBarras.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtQtdCodBarras.Location = New System.Drawing.Point(139, 130)
        Me.TxtQtdCodBarras.MaxLength = 3
        Me.TxtQtdCodBarras.Name = "TxtQtdCodBarras"
        Me.TxtQtdCodBarras.Size = New System.Drawing.Size(71, 22)
        Me.TxtQtdCodBarras.TabIndex = 136
        '
        'LblQtdCodBarras
        '
        Me.LblQtdCodBarras.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblQtdCodBarras.ForeColor = System.Drawing.Color.Black
        Me.LblQtdCodBarras.Location = New System.Drawing.Point(25, 132)
        Me.LblQtdCodBarras.Name = "LblQtdCodBarras"
        Me.LblQtdCodBarras.Size = New System.Drawing.Size(109, 17)
        Me.LblQtdCodBarras.TabIndex = 135
        Me.LblQtdCodBarras.Text = "Quantidade"
        Me.LblQtdCodBarras.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtDescCodBarras
        '
        Me.TxtDescCodBarras.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtDescCodBarras.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDescCodBarras.Location = New System.Drawing.Point(139, 102)
        Me.TxtDescCodBarras.MaxLength = 30
        Me.TxtDescCodBarras.Name = "TxtDescCodBarras"
        Me.TxtDescCodBarras.Size = New System.Drawing.Size(277, 22)
        Me.TxtDescCodBarras.TabIndex = 134
        '
        'TxtCodBarras
        '
        Me.TxtCodBarras.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtCodBarras.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodBarras.Location = New System.Drawing.Point(140, 74)
        Me.TxtCodBarras.MaxLength = 14
        Me.TxtCodBarras.Name = "TxtCodBarras"
        Me.TxtCodBarras.Size = New System.Drawing.Size(276, 22)
        Me.TxtCodBarras.TabIndex = 133
        '
        'LblDescCBarras
        '
        Me.LblDescCBarras.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescCBarras.ForeColor = System.Drawing.Color.Black
        Me.LblDescCBarras.Location = New System.Drawing.Point(25, 104)
        Me.LblDescCBarras.Name = "LblDescCBarras"
        Me.LblDescCBarras.Size = New System.Drawing.Size(109, 17)
        Me.LblDescCBarras.TabIndex = 132
        Me.LblDescCBarras.Text = "Descrição"
        Me.LblDescCBarras.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblCodBarras
        '
        Me.LblCodBarras.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodBarras.ForeColor = System.Drawing.Color.Black
        Me.LblCodBarras.Location = New System.Drawing.Point(25, 76)
        Me.LblCodBarras.Name = "LblCodBarras"
        Me.LblCodBarras.Size = New System.Drawing.Size(109, 17)
        Me.LblCodBarras.TabIndex = 131
        Me.LblCodBarras.Text = "Código Barras"
        Me.LblCodBarras.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ChkEnviarCBarras
        '
        Me.ChkEnviarCBarras.AutoSize = True
        Me.ChkEnviarCBarras.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkEnviarCBarras.Location = New System.Drawing.Point(350, 133)
        Me.ChkEnviarCBarras.Name = "ChkEnviarCBarras"
        Me.ChkEnviarCBarras.Size = New System.Drawing.Size(66, 19)
        Me.ChkEnviarCBarras.TabIndex = 129
        Me.ChkEnviarCBarras.Text = "Enviar"
        Me.ChkEnviarCBarras.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkEnviarCBarras.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DGVCBarras)
        Me.GroupBox1.Controls.Add(Me.Panel7)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(514, 408)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'DGVCBarras
        '
        Me.DGVCBarras.AllowUserToAddRows = False
        Me.DGVCBarras.AllowUserToDeleteRows = False
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGVCBarras.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DGVCBarras.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGVCBarras.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DGVCBarras.BackgroundColor = System.Drawing.Color.White
        Me.DGVCBarras.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVCBarras.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DGVCBarras.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVCBarras.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodEmpresa, Me.CodigoArtigo, Me.ID, Me.Data, Me.Descricao, Me.Quantidade, Me.Enviar, Me.Selected})
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVCBarras.DefaultCellStyle = DataGridViewCellStyle9
        Me.DGVCBarras.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVCBarras.GridColor = System.Drawing.Color.White
        Me.DGVCBarras.Location = New System.Drawing.Point(3, 45)
        Me.DGVCBarras.Name = "DGVCBarras"
        Me.DGVCBarras.ReadOnly = True
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVCBarras.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.DGVCBarras.RowHeadersVisible = False
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DGVCBarras.RowsDefaultCellStyle = DataGridViewCellStyle11
        Me.DGVCBarras.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVCBarras.Size = New System.Drawing.Size(508, 360)
        Me.DGVCBarras.TabIndex = 91
        '
        'CodEmpresa
        '
        Me.CodEmpresa.DataPropertyName = "CodEmpresa"
        Me.CodEmpresa.HeaderText = "CodEmpresa"
        Me.CodEmpresa.Name = "CodEmpresa"
        Me.CodEmpresa.ReadOnly = True
        Me.CodEmpresa.Visible = False
        '
        'CodigoArtigo
        '
        Me.CodigoArtigo.DataPropertyName = "CodigoArtigo"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoArtigo.DefaultCellStyle = DataGridViewCellStyle12
        Me.CodigoArtigo.FillWeight = 197.7791!
        Me.CodigoArtigo.HeaderText = "Codigo Artigo"
        Me.CodigoArtigo.Name = "CodigoArtigo"
        Me.CodigoArtigo.ReadOnly = True
        Me.CodigoArtigo.Visible = False
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.FillWeight = 127.9141!
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.Visible = False
        '
        'Data
        '
        Me.Data.DataPropertyName = "Data"
        Me.Data.FillWeight = 126.6582!
        Me.Data.HeaderText = "Código Barras"
        Me.Data.Name = "Data"
        Me.Data.ReadOnly = True
        '
        'Descricao
        '
        Me.Descricao.DataPropertyName = "Descricao"
        Me.Descricao.FillWeight = 87.96616!
        Me.Descricao.HeaderText = "Descricao"
        Me.Descricao.Name = "Descricao"
        Me.Descricao.ReadOnly = True
        '
        'Quantidade
        '
        Me.Quantidade.DataPropertyName = "Quantidade"
        Me.Quantidade.FillWeight = 70.97594!
        Me.Quantidade.HeaderText = "Qtd"
        Me.Quantidade.Name = "Quantidade"
        Me.Quantidade.ReadOnly = True
        '
        'Enviar
        '
        Me.Enviar.DataPropertyName = "Enviar"
        Me.Enviar.FillWeight = 47.08863!
        Me.Enviar.HeaderText = "Enviar"
        Me.Enviar.Name = "Enviar"
        Me.Enviar.ReadOnly = True
        '
        'Selected
        '
        Me.Selected.DataPropertyName = "Selected"
        Me.Selected.HeaderText = "Selected"
        Me.Selected.Name = "Selected"
        Me.Selected.ReadOnly = True
        Me.Selected.Visible = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Panel7.Controls.Add(Me.LblTotalCodBarras)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(3, 16)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(508, 29)
        Me.Panel7.TabIndex = 86
        '
        'LblTotalCodBarras
        '
        Me.LblTotalCodBarras.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblTotalCodBarras.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTotalCodBarras.ForeColor = System.Drawing.Color.White
        Me.LblTotalCodBarras.Location = New System.Drawing.Point(434, 0)
        Me.LblTotalCodBarras.Name = "LblTotalCodBarras"
        Me.LblTotalCodBarras.Size = New System.Drawing.Size(71, 23)
        Me.LblTotalCodBarras.TabIndex = 82
        Me.LblTotalCodBarras.Text = "0000000000"
        Me.LblTotalCodBarras.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.PnlInferiorDir.Size = New System.Drawing.Size(522, 45)
        Me.PnlInferiorDir.TabIndex = 60
        '
        'PBReceber
        '
        Me.PBReceber.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBReceber.Image = CType(resources.GetObject("PBReceber.Image"), System.Drawing.Image)
        Me.PBReceber.Location = New System.Drawing.Point(277, 6)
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
        Me.PBEnviar.Location = New System.Drawing.Point(213, 6)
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
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.DesselecionarTodosToolStripMenuItem, Me.AToolStripMenuItem, Me.BToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(180, 92)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Image = CType(resources.GetObject("ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(179, 22)
        Me.ToolStripMenuItem1.Text = "Selecionar todos"
        '
        'DesselecionarTodosToolStripMenuItem
        '
        Me.DesselecionarTodosToolStripMenuItem.Image = CType(resources.GetObject("DesselecionarTodosToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DesselecionarTodosToolStripMenuItem.Name = "DesselecionarTodosToolStripMenuItem"
        Me.DesselecionarTodosToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.DesselecionarTodosToolStripMenuItem.Text = "Desselecionar todos"
        '
        'AToolStripMenuItem
        '
        Me.AToolStripMenuItem.Image = CType(resources.GetObject("AToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AToolStripMenuItem.Name = "AToolStripMenuItem"
        Me.AToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.AToolStripMenuItem.Text = "Sel. Todos €"
        '
        'BToolStripMenuItem
        '
        Me.BToolStripMenuItem.Image = CType(resources.GetObject("BToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BToolStripMenuItem.Name = "BToolStripMenuItem"
        Me.BToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.BToolStripMenuItem.Text = "Desselecionar €"
        '
        'TimerAguarde
        '
        Me.TimerAguarde.Interval = 450
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(180, 48)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Image = CType(resources.GetObject("ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(179, 22)
        Me.ToolStripMenuItem2.Text = "Selecionar todos"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Image = CType(resources.GetObject("ToolStripMenuItem3.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(179, 22)
        Me.ToolStripMenuItem3.Text = "Desselecionar todos"
        '
        'FrmArtigos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1115, 517)
        Me.Controls.Add(Me.PnlDados)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.PnlSuperior)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmArtigos"
        Me.Text = "FrmArtigos"
        Me.PnlSuperior.ResumeLayout(False)
        CType(Me.PBClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        CType(Me.DGVFamilias, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlInferiorEsq.ResumeLayout(False)
        Me.PnlInferiorEsq.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.PnlSuperiorBlack.ResumeLayout(False)
        Me.PnlSuperiorBlack.PerformLayout()
        CType(Me.PBApagarProcura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.DGVArtigos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlDados.ResumeLayout(False)
        Me.TCGlobal.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PBUnidade, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBIVA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBFamilia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBPrecos.ResumeLayout(False)
        Me.GBPrecos.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GBPrecosMargem4.ResumeLayout(False)
        Me.GBPrecosMargem4.PerformLayout()
        Me.GBPrecosMargem3.ResumeLayout(False)
        Me.GBPrecosMargem3.PerformLayout()
        Me.GBPrecosMargem2.ResumeLayout(False)
        Me.GBPrecosMargem2.PerformLayout()
        Me.GBPrecosMargem1.ResumeLayout(False)
        Me.GBPrecosMargem1.PerformLayout()
        Me.GBPrecosFornecedor.ResumeLayout(False)
        Me.GBPrecosFornecedor.PerformLayout()
        CType(Me.PBFornecedor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PBFoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBNutrientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBIngredientes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        CType(Me.PBEliminarCBarras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGuardarCBarras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBAdicionarCBarras, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.DGVCBarras, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.PnlInferiorDir.ResumeLayout(False)
        CType(Me.PBReceber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEnviar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBAdicionar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
