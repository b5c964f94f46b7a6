Partial Class FrmFamiliasV3
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmFamiliasV3))
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PnlSuperiorBlack = New System.Windows.Forms.Panel()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.LblReceber = New System.Windows.Forms.Label()
        Me.LblEnviar = New System.Windows.Forms.Label()
        Me.LblCancelar = New System.Windows.Forms.Label()
        Me.PBCancelar = New System.Windows.Forms.PictureBox()
        Me.PBReceber = New System.Windows.Forms.PictureBox()
        Me.PBEnviar = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSEnviarVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSReceberVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCancelarVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlSuperior = New System.Windows.Forms.Panel()
        Me.LblNome = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TTInfo = New System.Windows.Forms.ToolTip(Me.components)
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.PnlSuperiorFamilia = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PBAllEmpresas = New System.Windows.Forms.PictureBox()
        Me.LblFamiliaEsq = New System.Windows.Forms.Label()
        Me.PBGrava = New System.Windows.Forms.PictureBox()
        Me.LblGravar = New System.Windows.Forms.Label()
        Me.LblCancela = New System.Windows.Forms.Label()
        Me.PBCancela = New System.Windows.Forms.PictureBox()
        Me.PnlDireito = New System.Windows.Forms.Panel()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSCancelar = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSGravar = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LblIndicaCampos = New System.Windows.Forms.Label()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.LblDescricao = New System.Windows.Forms.Label()
        Me.LblDescricao2 = New System.Windows.Forms.Label()
        Me.TxtDescricao = New System.Windows.Forms.TextBox()
        Me.TxtDescricao2 = New System.Windows.Forms.TextBox()
        Me.LblTipo = New System.Windows.Forms.Label()
        Me.LblCategoria = New System.Windows.Forms.Label()
        Me.LblSeccao = New System.Windows.Forms.Label()
        Me.LblSeccao2 = New System.Windows.Forms.Label()
        Me.LblImagem = New System.Windows.Forms.Label()
        Me.PBEscImg = New System.Windows.Forms.PictureBox()
        Me.PBWebCam = New System.Windows.Forms.PictureBox()
        Me.TxtEscolherImagem = New System.Windows.Forms.TextBox()
        Me.TxtSeccao = New System.Windows.Forms.TextBox()
        Me.TxtSeccao2 = New System.Windows.Forms.TextBox()
        Me.TxtCodigo = New System.Windows.Forms.TextBox()
        Me.PBTipo = New System.Windows.Forms.PictureBox()
        Me.PBCategoria = New System.Windows.Forms.PictureBox()
        Me.CmbTipo = New System.Windows.Forms.ComboBox()
        Me.CmbCategoria = New System.Windows.Forms.ComboBox()
        Me.PBMostrarTipos = New System.Windows.Forms.PictureBox()
        Me.PBMostrarCategorias = New System.Windows.Forms.PictureBox()
        Me.PBMostrarTip = New System.Windows.Forms.PictureBox()
        Me.PBMostrarCat = New System.Windows.Forms.PictureBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSSeccao_1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSSeccao_2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSImagem = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCategoria = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSTipo = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSDescricao_2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSDescricao_1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCodigo = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSImagem2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSSeccao_2_2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSSeccao_1_2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCategoria2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSTipo2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSDescricao_2_2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSDescricao_1_2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCodigo2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PBEliminar = New System.Windows.Forms.PictureBox()
        Me.PBNao = New System.Windows.Forms.PictureBox()
        Me.BtnCancelar = New System.Windows.Forms.Button()
        Me.BtnSim = New System.Windows.Forms.Button()
        Me.PBClose = New System.Windows.Forms.PictureBox()
        Me.lblSuperior = New System.Windows.Forms.Label()
        Me.lblMsg = New System.Windows.Forms.Label()
        Me.PnlMsg = New System.Windows.Forms.Panel()
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape11 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSBorderForm = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape12 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlEsqPrincipal = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.PBGravarVermelho = New System.Windows.Forms.PictureBox()
        Me.LblTexto = New System.Windows.Forms.Label()
        Me.LblIndicacao = New System.Windows.Forms.Label()
        Me.TxtProcurarFamilias = New System.Windows.Forms.TextBox()
        Me.PBLupa = New System.Windows.Forms.PictureBox()
        Me.PBApagarPesquisa = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LblCCodigo = New System.Windows.Forms.Label()
        Me.LBLCDescricao = New System.Windows.Forms.Label()
        Me.PBDelete = New System.Windows.Forms.PictureBox()
        Me.PBGravarBranco = New System.Windows.Forms.PictureBox()
        Me.LblNovo = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PnlEsquerdo = New System.Windows.Forms.Panel()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Departamento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Seccao2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Seccao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Categoria = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tipo_produto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Descricao2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Enviar_Teclas = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Blacklist = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Btn_rgb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Btn_plt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Btn_fnt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Grupo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.No_button = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FamiliaSelect = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tipoiva = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImagemFamilia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Enviar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomeFamilia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodEmpresa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodFamilia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGVFamilias = New System.Windows.Forms.DataGridView()
        Me.LblContador = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.PnlSuperiorBlack.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBReceber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEnviar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlSuperior.SuspendLayout()
        Me.PnlSuperiorFamilia.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBAllEmpresas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGrava, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBCancela, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlDireito.SuspendLayout()
        CType(Me.PBEscImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBWebCam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBTipo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBCategoria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMostrarTipos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMostrarCategorias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMostrarTip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMostrarCat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        CType(Me.PBEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBNao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlMsg.SuspendLayout()
        Me.PnlEsqPrincipal.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.PBGravarVermelho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBLupa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBApagarPesquisa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PBDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGravarBranco, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEsquerdo.SuspendLayout()
        CType(Me.DGVFamilias, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        Me.SuspendLayout()
        '
        'PnlSuperiorBlack
        '
        Me.PnlSuperiorBlack.BackColor = System.Drawing.Color.White
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox9)
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox8)
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox4)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblReceber)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblEnviar)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblCancelar)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBCancelar)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBReceber)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBEnviar)
        Me.PnlSuperiorBlack.Controls.Add(Me.ShapeContainer5)
        Me.PnlSuperiorBlack.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlSuperiorBlack.Location = New System.Drawing.Point(0, 542)
        Me.PnlSuperiorBlack.Name = "PnlSuperiorBlack"
        Me.PnlSuperiorBlack.Size = New System.Drawing.Size(1200, 58)
        Me.PnlSuperiorBlack.TabIndex = 93
        '
        'PictureBox9
        '
        Me.PictureBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox9.BackColor = System.Drawing.Color.White
        Me.PictureBox9.ErrorImage = Nothing
        Me.PictureBox9.Image = My.Resources.Resources.enviar_16x16
        Me.PictureBox9.Location = New System.Drawing.Point(1087, 21)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox9.TabIndex = 175
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox8.BackColor = System.Drawing.Color.White
        Me.PictureBox8.ErrorImage = Nothing
        Me.PictureBox8.Image = My.Resources.Resources.receber_16x16
        Me.PictureBox8.Location = New System.Drawing.Point(945, 20)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox8.TabIndex = 174
        Me.PictureBox8.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.ErrorImage = Nothing
        Me.PictureBox4.Image = My.Resources.Resources.voltar_1_16x16
        Me.PictureBox4.Location = New System.Drawing.Point(33, 18)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox4.TabIndex = 173
        Me.PictureBox4.TabStop = False
        '
        'LblReceber
        '
        Me.LblReceber.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblReceber.BackColor = System.Drawing.Color.White
        Me.LblReceber.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblReceber.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblReceber.ForeColor = System.Drawing.Color.Black
        Me.LblReceber.Location = New System.Drawing.Point(962, 20)
        Me.LblReceber.Name = "LblReceber"
        Me.LblReceber.Size = New System.Drawing.Size(78, 19)
        Me.LblReceber.TabIndex = 169
        Me.LblReceber.Text = "RECEBER"
        Me.LblReceber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEnviar
        '
        Me.LblEnviar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblEnviar.BackColor = System.Drawing.Color.White
        Me.LblEnviar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblEnviar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEnviar.ForeColor = System.Drawing.Color.Black
        Me.LblEnviar.Location = New System.Drawing.Point(1103, 21)
        Me.LblEnviar.Name = "LblEnviar"
        Me.LblEnviar.Size = New System.Drawing.Size(71, 19)
        Me.LblEnviar.TabIndex = 168
        Me.LblEnviar.Text = "ENVIAR"
        Me.LblEnviar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCancelar
        '
        Me.LblCancelar.BackColor = System.Drawing.Color.White
        Me.LblCancelar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblCancelar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCancelar.ForeColor = System.Drawing.Color.Black
        Me.LblCancelar.Location = New System.Drawing.Point(49, 18)
        Me.LblCancelar.Name = "LblCancelar"
        Me.LblCancelar.Size = New System.Drawing.Size(78, 19)
        Me.LblCancelar.TabIndex = 165
        Me.LblCancelar.Text = "CANCELAR"
        Me.LblCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'PBReceber
        '
        Me.PBReceber.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBReceber.BackColor = System.Drawing.Color.White
        Me.PBReceber.BackgroundImage = CType(resources.GetObject("PBReceber.BackgroundImage"), System.Drawing.Image)
        Me.PBReceber.Location = New System.Drawing.Point(930, 8)
        Me.PBReceber.Name = "PBReceber"
        Me.PBReceber.Size = New System.Drawing.Size(118, 44)
        Me.PBReceber.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBReceber.TabIndex = 172
        Me.PBReceber.TabStop = False
        '
        'PBEnviar
        '
        Me.PBEnviar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBEnviar.BackColor = System.Drawing.Color.White
        Me.PBEnviar.BackgroundImage = CType(resources.GetObject("PBEnviar.BackgroundImage"), System.Drawing.Image)
        Me.PBEnviar.Location = New System.Drawing.Point(1065, 8)
        Me.PBEnviar.Name = "PBEnviar"
        Me.PBEnviar.Size = New System.Drawing.Size(118, 44)
        Me.PBEnviar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEnviar.TabIndex = 171
        Me.PBEnviar.TabStop = False
        '
        'ShapeContainer5
        '
        Me.ShapeContainer5.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer5.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSEnviarVer, Me.RSReceberVer, Me.RSCancelarVer})
        Me.ShapeContainer5.Size = New System.Drawing.Size(1200, 58)
        Me.ShapeContainer5.TabIndex = 176
        Me.ShapeContainer5.TabStop = False
        '
        'RSEnviarVer
        '
        Me.RSEnviarVer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSEnviarVer.BorderColor = System.Drawing.Color.White
        Me.RSEnviarVer.CornerRadius = 3
        Me.RSEnviarVer.Location = New System.Drawing.Point(1070, 13)
        Me.RSEnviarVer.Name = "RSEnviarVer"
        Me.RSEnviarVer.Size = New System.Drawing.Size(109, 33)
        Me.RSEnviarVer.Visible = False
        '
        'RSReceberVer
        '
        Me.RSReceberVer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSReceberVer.BorderColor = System.Drawing.Color.White
        Me.RSReceberVer.CornerRadius = 3
        Me.RSReceberVer.Location = New System.Drawing.Point(936, 14)
        Me.RSReceberVer.Name = "RSReceberVer"
        Me.RSReceberVer.Size = New System.Drawing.Size(106, 31)
        Me.RSReceberVer.Visible = False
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
        'PnlSuperior
        '
        Me.PnlSuperior.BackColor = System.Drawing.Color.Transparent
        Me.PnlSuperior.Controls.Add(Me.LblNome)
        Me.PnlSuperior.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperior.Location = New System.Drawing.Point(0, 0)
        Me.PnlSuperior.Name = "PnlSuperior"
        Me.PnlSuperior.Size = New System.Drawing.Size(1200, 41)
        Me.PnlSuperior.TabIndex = 94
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
        Me.LblNome.Text = "FAMÍLIAS"
        Me.LblNome.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel7
        '
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel7.Location = New System.Drawing.Point(1178, 41)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(22, 501)
        Me.Panel7.TabIndex = 100
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.FillWeight = 200.0!
        Me.DataGridViewImageColumn1.HeaderText = "Column1"
        Me.DataGridViewImageColumn1.Image = My.Resources.Resources.eliminar_12x12_Dark
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.Width = 35
        '
        'Panel3
        '
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(0, 41)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(22, 501)
        Me.Panel3.TabIndex = 96
        '
        'Panel4
        '
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel4.Location = New System.Drawing.Point(622, 41)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(22, 501)
        Me.Panel4.TabIndex = 98
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel10.Location = New System.Drawing.Point(644, 518)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(534, 24)
        Me.Panel10.TabIndex = 161
        '
        'PnlSuperiorFamilia
        '
        Me.PnlSuperiorFamilia.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.PnlSuperiorFamilia.Controls.Add(Me.PBCancela)
        Me.PnlSuperiorFamilia.Controls.Add(Me.LblCancela)
        Me.PnlSuperiorFamilia.Controls.Add(Me.LblGravar)
        Me.PnlSuperiorFamilia.Controls.Add(Me.PBGrava)
        Me.PnlSuperiorFamilia.Controls.Add(Me.LblFamiliaEsq)
        Me.PnlSuperiorFamilia.Controls.Add(Me.ShapeContainer1)
        Me.PnlSuperiorFamilia.Controls.Add(Me.PBAllEmpresas)
        Me.PnlSuperiorFamilia.Controls.Add(Me.PictureBox1)
        Me.PnlSuperiorFamilia.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperiorFamilia.Location = New System.Drawing.Point(0, 0)
        Me.PnlSuperiorFamilia.Name = "PnlSuperiorFamilia"
        Me.PnlSuperiorFamilia.Size = New System.Drawing.Size(534, 59)
        Me.PnlSuperiorFamilia.TabIndex = 162
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Location = New System.Drawing.Point(320, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(98, 35)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 208
        Me.PictureBox1.TabStop = False
        '
        'PBAllEmpresas
        '
        Me.PBAllEmpresas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBAllEmpresas.BackColor = System.Drawing.Color.White
        Me.PBAllEmpresas.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBAllEmpresas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBAllEmpresas.Location = New System.Drawing.Point(429, 9)
        Me.PBAllEmpresas.Name = "PBAllEmpresas"
        Me.PBAllEmpresas.Size = New System.Drawing.Size(98, 35)
        Me.PBAllEmpresas.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBAllEmpresas.TabIndex = 207
        Me.PBAllEmpresas.TabStop = False
        '
        'LblFamiliaEsq
        '
        Me.LblFamiliaEsq.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.LblFamiliaEsq.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFamiliaEsq.ForeColor = System.Drawing.Color.White
        Me.LblFamiliaEsq.Location = New System.Drawing.Point(11, 15)
        Me.LblFamiliaEsq.Name = "LblFamiliaEsq"
        Me.LblFamiliaEsq.Size = New System.Drawing.Size(139, 22)
        Me.LblFamiliaEsq.TabIndex = 100
        Me.LblFamiliaEsq.Text = "Família"
        Me.LblFamiliaEsq.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBGrava
        '
        Me.PBGrava.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBGrava.BackColor = System.Drawing.Color.White
        Me.PBGrava.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBGrava.ErrorImage = Nothing
        Me.PBGrava.Image = My.Resources.Resources.gravar_16x16
        Me.PBGrava.Location = New System.Drawing.Point(438, 18)
        Me.PBGrava.Name = "PBGrava"
        Me.PBGrava.Size = New System.Drawing.Size(20, 20)
        Me.PBGrava.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBGrava.TabIndex = 171
        Me.PBGrava.TabStop = False
        Me.PBGrava.Visible = False
        '
        'LblGravar
        '
        Me.LblGravar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblGravar.BackColor = System.Drawing.Color.White
        Me.LblGravar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblGravar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblGravar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.LblGravar.Location = New System.Drawing.Point(463, 18)
        Me.LblGravar.Name = "LblGravar"
        Me.LblGravar.Size = New System.Drawing.Size(55, 19)
        Me.LblGravar.TabIndex = 165
        Me.LblGravar.Text = "GRAVAR"
        Me.LblGravar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblGravar.Visible = False
        '
        'LblCancela
        '
        Me.LblCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblCancela.BackColor = System.Drawing.Color.White
        Me.LblCancela.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblCancela.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCancela.ForeColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.LblCancela.Location = New System.Drawing.Point(346, 18)
        Me.LblCancela.Name = "LblCancela"
        Me.LblCancela.Size = New System.Drawing.Size(70, 19)
        Me.LblCancela.TabIndex = 200
        Me.LblCancela.Text = "CANCELAR"
        Me.LblCancela.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblCancela.Visible = False
        '
        'PBCancela
        '
        Me.PBCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBCancela.BackColor = System.Drawing.Color.White
        Me.PBCancela.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBCancela.ErrorImage = Nothing
        Me.PBCancela.Image = My.Resources.Resources.cancelar_12x12
        Me.PBCancela.Location = New System.Drawing.Point(323, 18)
        Me.PBCancela.Name = "PBCancela"
        Me.PBCancela.Size = New System.Drawing.Size(20, 20)
        Me.PBCancela.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBCancela.TabIndex = 201
        Me.PBCancela.TabStop = False
        Me.PBCancela.Visible = False
        '
        'PnlDireito
        '
        Me.PnlDireito.Controls.Add(Me.Panel8)
        Me.PnlDireito.Controls.Add(Me.PnlSuperiorFamilia)
        Me.PnlDireito.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlDireito.Location = New System.Drawing.Point(644, 41)
        Me.PnlDireito.Name = "PnlDireito"
        Me.PnlDireito.Size = New System.Drawing.Size(534, 501)
        Me.PnlDireito.TabIndex = 160
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSCancelar, Me.RSGravar})
        Me.ShapeContainer1.Size = New System.Drawing.Size(534, 59)
        Me.ShapeContainer1.TabIndex = 101
        Me.ShapeContainer1.TabStop = False
        '
        'RSCancelar
        '
        Me.RSCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSCancelar.BackColor = System.Drawing.Color.White
        Me.RSCancelar.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSCancelar.BorderColor = System.Drawing.Color.White
        Me.RSCancelar.CornerRadius = 4
        Me.RSCancelar.Location = New System.Drawing.Point(319, 9)
        Me.RSCancelar.Name = "RSCancelar"
        Me.RSCancelar.Size = New System.Drawing.Size(98, 35)
        Me.RSCancelar.Visible = False
        '
        'RSGravar
        '
        Me.RSGravar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSGravar.BackColor = System.Drawing.Color.White
        Me.RSGravar.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSGravar.BorderColor = System.Drawing.Color.White
        Me.RSGravar.CornerRadius = 4
        Me.RSGravar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RSGravar.Location = New System.Drawing.Point(428, 9)
        Me.RSGravar.Name = "RSGravar"
        Me.RSGravar.Size = New System.Drawing.Size(98, 35)
        Me.RSGravar.Visible = False
        '
        'LblIndicaCampos
        '
        Me.LblIndicaCampos.AutoSize = True
        Me.LblIndicaCampos.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIndicaCampos.Location = New System.Drawing.Point(7, 12)
        Me.LblIndicaCampos.Name = "LblIndicaCampos"
        Me.LblIndicaCampos.Size = New System.Drawing.Size(358, 17)
        Me.LblIndicaCampos.TabIndex = 3
        Me.LblIndicaCampos.Text = "Preencha os campos que se seguem para editar a família"
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(11, 42)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 5
        Me.LblCodigo.Text = "Código"
        '
        'LblDescricao
        '
        Me.LblDescricao.AutoSize = True
        Me.LblDescricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescricao.Location = New System.Drawing.Point(10, 103)
        Me.LblDescricao.Name = "LblDescricao"
        Me.LblDescricao.Size = New System.Drawing.Size(58, 15)
        Me.LblDescricao.TabIndex = 6
        Me.LblDescricao.Text = "Descrição"
        '
        'LblDescricao2
        '
        Me.LblDescricao2.AutoSize = True
        Me.LblDescricao2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescricao2.Location = New System.Drawing.Point(11, 163)
        Me.LblDescricao2.Name = "LblDescricao2"
        Me.LblDescricao2.Size = New System.Drawing.Size(67, 15)
        Me.LblDescricao2.TabIndex = 7
        Me.LblDescricao2.Text = "Descrição 2"
        '
        'TxtDescricao
        '
        Me.TxtDescricao.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtDescricao.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtDescricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDescricao.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtDescricao.Location = New System.Drawing.Point(21, 128)
        Me.TxtDescricao.MaxLength = 50
        Me.TxtDescricao.Name = "TxtDescricao"
        Me.TxtDescricao.Size = New System.Drawing.Size(401, 16)
        Me.TxtDescricao.TabIndex = 101
        '
        'TxtDescricao2
        '
        Me.TxtDescricao2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtDescricao2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtDescricao2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDescricao2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtDescricao2.Location = New System.Drawing.Point(20, 188)
        Me.TxtDescricao2.MaxLength = 50
        Me.TxtDescricao2.Name = "TxtDescricao2"
        Me.TxtDescricao2.Size = New System.Drawing.Size(399, 16)
        Me.TxtDescricao2.TabIndex = 102
        '
        'LblTipo
        '
        Me.LblTipo.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LblTipo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTipo.Location = New System.Drawing.Point(11, 222)
        Me.LblTipo.Name = "LblTipo"
        Me.LblTipo.Size = New System.Drawing.Size(67, 15)
        Me.LblTipo.TabIndex = 103
        Me.LblTipo.Text = "Tipo"
        '
        'LblCategoria
        '
        Me.LblCategoria.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LblCategoria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCategoria.Location = New System.Drawing.Point(178, 221)
        Me.LblCategoria.Name = "LblCategoria"
        Me.LblCategoria.Size = New System.Drawing.Size(69, 15)
        Me.LblCategoria.TabIndex = 104
        Me.LblCategoria.Text = "Categoria"
        '
        'LblSeccao
        '
        Me.LblSeccao.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LblSeccao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSeccao.Location = New System.Drawing.Point(12, 284)
        Me.LblSeccao.Name = "LblSeccao"
        Me.LblSeccao.Size = New System.Drawing.Size(69, 15)
        Me.LblSeccao.TabIndex = 105
        Me.LblSeccao.Text = "Secção"
        Me.LblSeccao.Visible = False
        '
        'LblSeccao2
        '
        Me.LblSeccao2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LblSeccao2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSeccao2.Location = New System.Drawing.Point(178, 284)
        Me.LblSeccao2.Name = "LblSeccao2"
        Me.LblSeccao2.Size = New System.Drawing.Size(69, 15)
        Me.LblSeccao2.TabIndex = 106
        Me.LblSeccao2.Text = "Secção 2"
        Me.LblSeccao2.Visible = False
        '
        'LblImagem
        '
        Me.LblImagem.AutoSize = True
        Me.LblImagem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblImagem.Location = New System.Drawing.Point(10, 358)
        Me.LblImagem.Name = "LblImagem"
        Me.LblImagem.Size = New System.Drawing.Size(98, 15)
        Me.LblImagem.TabIndex = 108
        Me.LblImagem.Text = "Escolher Imagem"
        Me.LblImagem.Visible = False
        '
        'PBEscImg
        '
        Me.PBEscImg.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PBEscImg.ErrorImage = Nothing
        Me.PBEscImg.Image = CType(resources.GetObject("PBEscImg.Image"), System.Drawing.Image)
        Me.PBEscImg.Location = New System.Drawing.Point(357, 379)
        Me.PBEscImg.Name = "PBEscImg"
        Me.PBEscImg.Size = New System.Drawing.Size(27, 27)
        Me.PBEscImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBEscImg.TabIndex = 109
        Me.PBEscImg.TabStop = False
        Me.PBEscImg.Visible = False
        '
        'PBWebCam
        '
        Me.PBWebCam.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PBWebCam.ErrorImage = Nothing
        Me.PBWebCam.Image = My.Resources.Resources.foto_16x16
        Me.PBWebCam.Location = New System.Drawing.Point(397, 377)
        Me.PBWebCam.Name = "PBWebCam"
        Me.PBWebCam.Size = New System.Drawing.Size(30, 31)
        Me.PBWebCam.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBWebCam.TabIndex = 110
        Me.PBWebCam.TabStop = False
        Me.PBWebCam.Visible = False
        '
        'TxtEscolherImagem
        '
        Me.TxtEscolherImagem.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtEscolherImagem.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtEscolherImagem.Enabled = False
        Me.TxtEscolherImagem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEscolherImagem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtEscolherImagem.Location = New System.Drawing.Point(20, 383)
        Me.TxtEscolherImagem.Multiline = True
        Me.TxtEscolherImagem.Name = "TxtEscolherImagem"
        Me.TxtEscolherImagem.Size = New System.Drawing.Size(332, 19)
        Me.TxtEscolherImagem.TabIndex = 162
        Me.TxtEscolherImagem.Text = "Escolher Imagem"
        Me.TxtEscolherImagem.Visible = False
        '
        'TxtSeccao
        '
        Me.TxtSeccao.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtSeccao.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtSeccao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSeccao.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtSeccao.Location = New System.Drawing.Point(15, 312)
        Me.TxtSeccao.MaxLength = 1
        Me.TxtSeccao.Name = "TxtSeccao"
        Me.TxtSeccao.Size = New System.Drawing.Size(65, 16)
        Me.TxtSeccao.TabIndex = 105
        Me.TxtSeccao.Visible = False
        '
        'TxtSeccao2
        '
        Me.TxtSeccao2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtSeccao2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtSeccao2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSeccao2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtSeccao2.Location = New System.Drawing.Point(181, 314)
        Me.TxtSeccao2.MaxLength = 1
        Me.TxtSeccao2.Name = "TxtSeccao2"
        Me.TxtSeccao2.Size = New System.Drawing.Size(64, 16)
        Me.TxtSeccao2.TabIndex = 106
        Me.TxtSeccao2.Visible = False
        '
        'TxtCodigo
        '
        Me.TxtCodigo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtCodigo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtCodigo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodigo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtCodigo.Location = New System.Drawing.Point(19, 68)
        Me.TxtCodigo.MaxLength = 6
        Me.TxtCodigo.Name = "TxtCodigo"
        Me.TxtCodigo.Size = New System.Drawing.Size(168, 16)
        Me.TxtCodigo.TabIndex = 100
        '
        'PBTipo
        '
        Me.PBTipo.BackColor = System.Drawing.Color.White
        Me.PBTipo.Cursor = System.Windows.Forms.Cursors.Help
        Me.PBTipo.ErrorImage = Nothing
        Me.PBTipo.Image = My.Resources.Resources.info_12x12
        Me.PBTipo.Location = New System.Drawing.Point(93, 250)
        Me.PBTipo.Name = "PBTipo"
        Me.PBTipo.Size = New System.Drawing.Size(20, 20)
        Me.PBTipo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBTipo.TabIndex = 163
        Me.PBTipo.TabStop = False
        '
        'PBCategoria
        '
        Me.PBCategoria.BackColor = System.Drawing.Color.White
        Me.PBCategoria.Cursor = System.Windows.Forms.Cursors.Help
        Me.PBCategoria.ErrorImage = Nothing
        Me.PBCategoria.Image = My.Resources.Resources.info_12x12
        Me.PBCategoria.Location = New System.Drawing.Point(257, 250)
        Me.PBCategoria.Name = "PBCategoria"
        Me.PBCategoria.Size = New System.Drawing.Size(20, 20)
        Me.PBCategoria.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBCategoria.TabIndex = 164
        Me.PBCategoria.TabStop = False
        '
        'CmbTipo
        '
        Me.CmbTipo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CmbTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbTipo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbTipo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbTipo.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.CmbTipo.Location = New System.Drawing.Point(13, 249)
        Me.CmbTipo.Name = "CmbTipo"
        Me.CmbTipo.Size = New System.Drawing.Size(74, 21)
        Me.CmbTipo.TabIndex = 169
        Me.CmbTipo.Tag = ""
        '
        'CmbCategoria
        '
        Me.CmbCategoria.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CmbCategoria.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbCategoria.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbCategoria.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbCategoria.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.CmbCategoria.Location = New System.Drawing.Point(177, 249)
        Me.CmbCategoria.Name = "CmbCategoria"
        Me.CmbCategoria.Size = New System.Drawing.Size(74, 21)
        Me.CmbCategoria.TabIndex = 170
        Me.CmbCategoria.Tag = ""
        '
        'PBMostrarTipos
        '
        Me.PBMostrarTipos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PBMostrarTipos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMostrarTipos.Image = CType(resources.GetObject("PBMostrarTipos.Image"), System.Drawing.Image)
        Me.PBMostrarTipos.Location = New System.Drawing.Point(67, 250)
        Me.PBMostrarTipos.Name = "PBMostrarTipos"
        Me.PBMostrarTipos.Size = New System.Drawing.Size(20, 20)
        Me.PBMostrarTipos.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMostrarTipos.TabIndex = 171
        Me.PBMostrarTipos.TabStop = False
        '
        'PBMostrarCategorias
        '
        Me.PBMostrarCategorias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PBMostrarCategorias.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMostrarCategorias.Image = CType(resources.GetObject("PBMostrarCategorias.Image"), System.Drawing.Image)
        Me.PBMostrarCategorias.Location = New System.Drawing.Point(231, 250)
        Me.PBMostrarCategorias.Name = "PBMostrarCategorias"
        Me.PBMostrarCategorias.Size = New System.Drawing.Size(20, 20)
        Me.PBMostrarCategorias.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMostrarCategorias.TabIndex = 172
        Me.PBMostrarCategorias.TabStop = False
        '
        'PBMostrarTip
        '
        Me.PBMostrarTip.BackColor = System.Drawing.Color.White
        Me.PBMostrarTip.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMostrarTip.Image = My.Resources.Resources.baixo_10x10
        Me.PBMostrarTip.Location = New System.Drawing.Point(67, 250)
        Me.PBMostrarTip.Name = "PBMostrarTip"
        Me.PBMostrarTip.Size = New System.Drawing.Size(20, 20)
        Me.PBMostrarTip.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMostrarTip.TabIndex = 173
        Me.PBMostrarTip.TabStop = False
        '
        'PBMostrarCat
        '
        Me.PBMostrarCat.BackColor = System.Drawing.Color.White
        Me.PBMostrarCat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMostrarCat.Image = My.Resources.Resources.baixo_10x10
        Me.PBMostrarCat.Location = New System.Drawing.Point(231, 250)
        Me.PBMostrarCat.Name = "PBMostrarCat"
        Me.PBMostrarCat.Size = New System.Drawing.Size(20, 20)
        Me.PBMostrarCat.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMostrarCat.TabIndex = 174
        Me.PBMostrarCat.TabStop = False
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.Controls.Add(Me.PBMostrarCat)
        Me.Panel8.Controls.Add(Me.PBMostrarTip)
        Me.Panel8.Controls.Add(Me.PBMostrarCategorias)
        Me.Panel8.Controls.Add(Me.PBMostrarTipos)
        Me.Panel8.Controls.Add(Me.CmbCategoria)
        Me.Panel8.Controls.Add(Me.CmbTipo)
        Me.Panel8.Controls.Add(Me.PBCategoria)
        Me.Panel8.Controls.Add(Me.PBTipo)
        Me.Panel8.Controls.Add(Me.TxtCodigo)
        Me.Panel8.Controls.Add(Me.TxtSeccao2)
        Me.Panel8.Controls.Add(Me.TxtSeccao)
        Me.Panel8.Controls.Add(Me.TxtEscolherImagem)
        Me.Panel8.Controls.Add(Me.PBWebCam)
        Me.Panel8.Controls.Add(Me.PBEscImg)
        Me.Panel8.Controls.Add(Me.LblImagem)
        Me.Panel8.Controls.Add(Me.LblSeccao2)
        Me.Panel8.Controls.Add(Me.LblSeccao)
        Me.Panel8.Controls.Add(Me.LblCategoria)
        Me.Panel8.Controls.Add(Me.LblTipo)
        Me.Panel8.Controls.Add(Me.TxtDescricao2)
        Me.Panel8.Controls.Add(Me.TxtDescricao)
        Me.Panel8.Controls.Add(Me.LblDescricao2)
        Me.Panel8.Controls.Add(Me.LblDescricao)
        Me.Panel8.Controls.Add(Me.LblCodigo)
        Me.Panel8.Controls.Add(Me.LblIndicaCampos)
        Me.Panel8.Controls.Add(Me.ShapeContainer3)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 59)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(534, 442)
        Me.Panel8.TabIndex = 163
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSSeccao_1, Me.RSSeccao_2, Me.RSImagem, Me.RSCategoria, Me.RSTipo, Me.RSDescricao_2, Me.RSDescricao_1, Me.RSCodigo, Me.RSImagem2, Me.RSSeccao_2_2, Me.RSSeccao_1_2, Me.RSCategoria2, Me.RSTipo2, Me.RSDescricao_2_2, Me.RSDescricao_1_2, Me.RSCodigo2})
        Me.ShapeContainer3.Size = New System.Drawing.Size(534, 442)
        Me.ShapeContainer3.TabIndex = 4
        Me.ShapeContainer3.TabStop = False
        '
        'RSSeccao_1
        '
        Me.RSSeccao_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSSeccao_1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSSeccao_1.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSSeccao_1.CornerRadius = 1
        Me.RSSeccao_1.Location = New System.Drawing.Point(9, 304)
        Me.RSSeccao_1.Name = "RSSeccao_1"
        Me.RSSeccao_1.Size = New System.Drawing.Size(81, 32)
        Me.RSSeccao_1.Visible = False
        '
        'RSSeccao_2
        '
        Me.RSSeccao_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSSeccao_2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSSeccao_2.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSSeccao_2.CornerRadius = 1
        Me.RSSeccao_2.Location = New System.Drawing.Point(174, 307)
        Me.RSSeccao_2.Name = "RSSeccao_2"
        Me.RSSeccao_2.Size = New System.Drawing.Size(81, 32)
        Me.RSSeccao_2.Visible = False
        '
        'RSImagem
        '
        Me.RSImagem.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSImagem.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSImagem.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSImagem.CornerRadius = 1
        Me.RSImagem.Location = New System.Drawing.Point(12, 377)
        Me.RSImagem.Name = "RSImagem"
        Me.RSImagem.Size = New System.Drawing.Size(377, 32)
        Me.RSImagem.Visible = False
        '
        'RSCategoria
        '
        Me.RSCategoria.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSCategoria.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSCategoria.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSCategoria.CornerRadius = 1
        Me.RSCategoria.Location = New System.Drawing.Point(174, 243)
        Me.RSCategoria.Name = "RSCategoria"
        Me.RSCategoria.Size = New System.Drawing.Size(81, 32)
        '
        'RSTipo
        '
        Me.RSTipo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSTipo.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSTipo.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSTipo.CornerRadius = 1
        Me.RSTipo.Location = New System.Drawing.Point(10, 243)
        Me.RSTipo.Name = "RSTipo"
        Me.RSTipo.Size = New System.Drawing.Size(81, 32)
        '
        'RSDescricao_2
        '
        Me.RSDescricao_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSDescricao_2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSDescricao_2.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSDescricao_2.CornerRadius = 1
        Me.RSDescricao_2.Location = New System.Drawing.Point(10, 180)
        Me.RSDescricao_2.Name = "RSDescricao_2"
        Me.RSDescricao_2.Size = New System.Drawing.Size(418, 32)
        '
        'RSDescricao_1
        '
        Me.RSDescricao_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSDescricao_1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSDescricao_1.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSDescricao_1.CornerRadius = 1
        Me.RSDescricao_1.Location = New System.Drawing.Point(11, 120)
        Me.RSDescricao_1.Name = "RSDescricao_1"
        Me.RSDescricao_1.Size = New System.Drawing.Size(418, 32)
        '
        'RSCodigo
        '
        Me.RSCodigo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSCodigo.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSCodigo.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSCodigo.CornerRadius = 1
        Me.RSCodigo.Location = New System.Drawing.Point(13, 60)
        Me.RSCodigo.Name = "RSCodigo"
        Me.RSCodigo.Size = New System.Drawing.Size(187, 32)
        '
        'RSImagem2
        '
        Me.RSImagem2.BackColor = System.Drawing.Color.White
        Me.RSImagem2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSImagem2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSImagem2.CornerRadius = 5
        Me.RSImagem2.Location = New System.Drawing.Point(12, 377)
        Me.RSImagem2.Name = "RSImagem2"
        Me.RSImagem2.Size = New System.Drawing.Size(376, 31)
        Me.RSImagem2.Visible = False
        '
        'RSSeccao_2_2
        '
        Me.RSSeccao_2_2.BackColor = System.Drawing.Color.White
        Me.RSSeccao_2_2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSSeccao_2_2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSSeccao_2_2.CornerRadius = 5
        Me.RSSeccao_2_2.Location = New System.Drawing.Point(174, 307)
        Me.RSSeccao_2_2.Name = "RSSeccao_2_2"
        Me.RSSeccao_2_2.Size = New System.Drawing.Size(80, 31)
        Me.RSSeccao_2_2.Visible = False
        '
        'RSSeccao_1_2
        '
        Me.RSSeccao_1_2.BackColor = System.Drawing.Color.White
        Me.RSSeccao_1_2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSSeccao_1_2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSSeccao_1_2.CornerRadius = 5
        Me.RSSeccao_1_2.Location = New System.Drawing.Point(9, 304)
        Me.RSSeccao_1_2.Name = "RSSeccao_1_2"
        Me.RSSeccao_1_2.Size = New System.Drawing.Size(80, 31)
        Me.RSSeccao_1_2.Visible = False
        '
        'RSCategoria2
        '
        Me.RSCategoria2.BackColor = System.Drawing.Color.White
        Me.RSCategoria2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSCategoria2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSCategoria2.CornerRadius = 5
        Me.RSCategoria2.Location = New System.Drawing.Point(174, 243)
        Me.RSCategoria2.Name = "RSCategoria2"
        Me.RSCategoria2.Size = New System.Drawing.Size(80, 31)
        Me.RSCategoria2.Visible = False
        '
        'RSTipo2
        '
        Me.RSTipo2.BackColor = System.Drawing.Color.White
        Me.RSTipo2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSTipo2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSTipo2.CornerRadius = 5
        Me.RSTipo2.Location = New System.Drawing.Point(10, 243)
        Me.RSTipo2.Name = "RSTipo2"
        Me.RSTipo2.Size = New System.Drawing.Size(80, 31)
        Me.RSTipo2.Visible = False
        '
        'RSDescricao_2_2
        '
        Me.RSDescricao_2_2.BackColor = System.Drawing.Color.White
        Me.RSDescricao_2_2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSDescricao_2_2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSDescricao_2_2.CornerRadius = 5
        Me.RSDescricao_2_2.Location = New System.Drawing.Point(10, 180)
        Me.RSDescricao_2_2.Name = "RSDescricao_2_2"
        Me.RSDescricao_2_2.Size = New System.Drawing.Size(417, 31)
        Me.RSDescricao_2_2.Visible = False
        '
        'RSDescricao_1_2
        '
        Me.RSDescricao_1_2.BackColor = System.Drawing.Color.White
        Me.RSDescricao_1_2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSDescricao_1_2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSDescricao_1_2.CornerRadius = 5
        Me.RSDescricao_1_2.Location = New System.Drawing.Point(11, 120)
        Me.RSDescricao_1_2.Name = "RSDescricao_1_2"
        Me.RSDescricao_1_2.Size = New System.Drawing.Size(417, 31)
        Me.RSDescricao_1_2.Visible = False
        '
        'RSCodigo2
        '
        Me.RSCodigo2.BackColor = System.Drawing.Color.White
        Me.RSCodigo2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSCodigo2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSCodigo2.CornerRadius = 5
        Me.RSCodigo2.Location = New System.Drawing.Point(13, 60)
        Me.RSCodigo2.Name = "RSCodigo2"
        Me.RSCodigo2.Size = New System.Drawing.Size(186, 31)
        Me.RSCodigo2.Visible = False
        '
        'PBEliminar
        '
        Me.PBEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBEliminar.BackColor = System.Drawing.Color.White
        Me.PBEliminar.BackgroundImage = CType(resources.GetObject("PBEliminar.BackgroundImage"), System.Drawing.Image)
        Me.PBEliminar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBEliminar.Location = New System.Drawing.Point(278, 139)
        Me.PBEliminar.Name = "PBEliminar"
        Me.PBEliminar.Size = New System.Drawing.Size(113, 41)
        Me.PBEliminar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEliminar.TabIndex = 202
        Me.PBEliminar.TabStop = False
        '
        'PBNao
        '
        Me.PBNao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBNao.BackColor = System.Drawing.Color.White
        Me.PBNao.BackgroundImage = CType(resources.GetObject("PBNao.BackgroundImage"), System.Drawing.Image)
        Me.PBNao.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBNao.Location = New System.Drawing.Point(16, 139)
        Me.PBNao.Name = "PBNao"
        Me.PBNao.Size = New System.Drawing.Size(113, 41)
        Me.PBNao.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBNao.TabIndex = 203
        Me.PBNao.TabStop = False
        Me.PBNao.Visible = False
        '
        'BtnCancelar
        '
        Me.BtnCancelar.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.BtnCancelar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCancelar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.BtnCancelar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.BtnCancelar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.BtnCancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCancelar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancelar.ForeColor = System.Drawing.Color.White
        Me.BtnCancelar.Image = CType(resources.GetObject("BtnCancelar.Image"), System.Drawing.Image)
        Me.BtnCancelar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCancelar.Location = New System.Drawing.Point(20, 143)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.Size = New System.Drawing.Size(104, 30)
        Me.BtnCancelar.TabIndex = 204
        Me.BtnCancelar.Text = "      CANCELAR"
        Me.BtnCancelar.UseVisualStyleBackColor = False
        '
        'BtnSim
        '
        Me.BtnSim.BackColor = System.Drawing.Color.White
        Me.BtnSim.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BtnSim.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnSim.FlatAppearance.BorderSize = 0
        Me.BtnSim.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.BtnSim.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.BtnSim.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSim.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSim.ForeColor = System.Drawing.Color.Black
        Me.BtnSim.Image = My.Resources.Resources.red_eliminar_12x12
        Me.BtnSim.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnSim.Location = New System.Drawing.Point(286, 144)
        Me.BtnSim.Name = "BtnSim"
        Me.BtnSim.Size = New System.Drawing.Size(103, 30)
        Me.BtnSim.TabIndex = 205
        Me.BtnSim.Text = "ELIMINAR"
        Me.BtnSim.UseVisualStyleBackColor = False
        '
        'PBClose
        '
        Me.PBClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBClose.BackColor = System.Drawing.Color.White
        Me.PBClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBClose.ErrorImage = Nothing
        Me.PBClose.Image = CType(resources.GetObject("PBClose.Image"), System.Drawing.Image)
        Me.PBClose.Location = New System.Drawing.Point(371, 5)
        Me.PBClose.Name = "PBClose"
        Me.PBClose.Size = New System.Drawing.Size(20, 20)
        Me.PBClose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBClose.TabIndex = 206
        Me.PBClose.TabStop = False
        '
        'lblSuperior
        '
        Me.lblSuperior.BackColor = System.Drawing.Color.White
        Me.lblSuperior.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSuperior.ForeColor = System.Drawing.Color.Black
        Me.lblSuperior.Location = New System.Drawing.Point(20, 5)
        Me.lblSuperior.Name = "lblSuperior"
        Me.lblSuperior.Size = New System.Drawing.Size(322, 20)
        Me.lblSuperior.TabIndex = 207
        Me.lblSuperior.Text = "TEXTO SUPERIOR"
        Me.lblSuperior.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMsg
        '
        Me.lblMsg.BackColor = System.Drawing.Color.White
        Me.lblMsg.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.lblMsg.Location = New System.Drawing.Point(24, 42)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(338, 82)
        Me.lblMsg.TabIndex = 208
        Me.lblMsg.Text = "TEXTO CENTRO"
        Me.lblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PnlMsg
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
        Me.PnlMsg.Location = New System.Drawing.Point(413, 190)
        Me.PnlMsg.Name = "PnlMsg"
        Me.PnlMsg.Size = New System.Drawing.Size(403, 188)
        Me.PnlMsg.TabIndex = 168
        Me.PnlMsg.Visible = False
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape11, Me.RSBorderForm, Me.RectangleShape12})
        Me.ShapeContainer4.Size = New System.Drawing.Size(403, 188)
        Me.ShapeContainer4.TabIndex = 209
        Me.ShapeContainer4.TabStop = False
        '
        'RectangleShape11
        '
        Me.RectangleShape11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RectangleShape11.Location = New System.Drawing.Point(1, 30)
        Me.RectangleShape11.Name = "RectangleShape3"
        Me.RectangleShape11.Size = New System.Drawing.Size(400, 0)
        '
        'RSBorderForm
        '
        Me.RSBorderForm.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RSBorderForm.CornerRadius = 3
        Me.RSBorderForm.FillColor = System.Drawing.Color.White
        Me.RSBorderForm.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RSBorderForm.Location = New System.Drawing.Point(0, 0)
        Me.RSBorderForm.Name = "RSBorderForm"
        Me.RSBorderForm.Size = New System.Drawing.Size(401, 186)
        '
        'RectangleShape12
        '
        Me.RectangleShape12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RectangleShape12.Location = New System.Drawing.Point(1, 30)
        Me.RectangleShape12.Name = "RectangleShape2"
        Me.RectangleShape12.Size = New System.Drawing.Size(397, 0)
        '
        'PnlEsqPrincipal
        '
        Me.PnlEsqPrincipal.BackColor = System.Drawing.Color.White
        Me.PnlEsqPrincipal.Controls.Add(Me.PnlEsquerdo)
        Me.PnlEsqPrincipal.Dock = System.Windows.Forms.DockStyle.Left
        Me.PnlEsqPrincipal.Location = New System.Drawing.Point(22, 41)
        Me.PnlEsqPrincipal.Name = "PnlEsqPrincipal"
        Me.PnlEsqPrincipal.Size = New System.Drawing.Size(600, 501)
        Me.PnlEsqPrincipal.TabIndex = 97
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Controls.Add(Me.LblNovo)
        Me.Panel6.Controls.Add(Me.PBGravarBranco)
        Me.Panel6.Controls.Add(Me.Panel1)
        Me.Panel6.Controls.Add(Me.PBApagarPesquisa)
        Me.Panel6.Controls.Add(Me.PBLupa)
        Me.Panel6.Controls.Add(Me.TxtProcurarFamilias)
        Me.Panel6.Controls.Add(Me.LblIndicacao)
        Me.Panel6.Controls.Add(Me.LblTexto)
        Me.Panel6.Controls.Add(Me.ShapeContainer2)
        Me.Panel6.Controls.Add(Me.PBGravarVermelho)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(600, 87)
        Me.Panel6.TabIndex = 160
        '
        'PBGravarVermelho
        '
        Me.PBGravarVermelho.BackgroundImage = My.Resources.Resources.Novo_Registo_Vermelho
        Me.PBGravarVermelho.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBGravarVermelho.Location = New System.Drawing.Point(496, 6)
        Me.PBGravarVermelho.Name = "PBGravarVermelho"
        Me.PBGravarVermelho.Size = New System.Drawing.Size(85, 38)
        Me.PBGravarVermelho.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PBGravarVermelho.TabIndex = 166
        Me.PBGravarVermelho.TabStop = False
        Me.PBGravarVermelho.Visible = False
        '
        'LblTexto
        '
        Me.LblTexto.AutoSize = True
        Me.LblTexto.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTexto.Location = New System.Drawing.Point(19, 8)
        Me.LblTexto.Name = "LblTexto"
        Me.LblTexto.Size = New System.Drawing.Size(111, 17)
        Me.LblTexto.TabIndex = 0
        Me.LblTexto.Text = "Lista de Famílias"
        '
        'LblIndicacao
        '
        Me.LblIndicacao.AutoSize = True
        Me.LblIndicacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIndicacao.Location = New System.Drawing.Point(19, 24)
        Me.LblIndicacao.Name = "LblIndicacao"
        Me.LblIndicacao.Size = New System.Drawing.Size(198, 15)
        Me.LblIndicacao.TabIndex = 2
        Me.LblIndicacao.Text = "Selecione a família para poder editar"
        '
        'TxtProcurarFamilias
        '
        Me.TxtProcurarFamilias.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtProcurarFamilias.BackColor = System.Drawing.Color.White
        Me.TxtProcurarFamilias.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtProcurarFamilias.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtProcurarFamilias.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtProcurarFamilias.Location = New System.Drawing.Point(349, 17)
        Me.TxtProcurarFamilias.Name = "TxtProcurarFamilias"
        Me.TxtProcurarFamilias.Size = New System.Drawing.Size(97, 16)
        Me.TxtProcurarFamilias.TabIndex = 94
        Me.TxtProcurarFamilias.TabStop = False
        Me.TxtProcurarFamilias.Text = "Pesquisar"
        '
        'PBLupa
        '
        Me.PBLupa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBLupa.BackColor = System.Drawing.Color.White
        Me.PBLupa.Image = CType(resources.GetObject("PBLupa.Image"), System.Drawing.Image)
        Me.PBLupa.Location = New System.Drawing.Point(315, 12)
        Me.PBLupa.Name = "PBLupa"
        Me.PBLupa.Size = New System.Drawing.Size(30, 27)
        Me.PBLupa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBLupa.TabIndex = 95
        Me.PBLupa.TabStop = False
        '
        'PBApagarPesquisa
        '
        Me.PBApagarPesquisa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBApagarPesquisa.BackColor = System.Drawing.Color.White
        Me.PBApagarPesquisa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBApagarPesquisa.ErrorImage = Nothing
        Me.PBApagarPesquisa.Image = CType(resources.GetObject("PBApagarPesquisa.Image"), System.Drawing.Image)
        Me.PBApagarPesquisa.Location = New System.Drawing.Point(450, 12)
        Me.PBApagarPesquisa.Name = "PBApagarPesquisa"
        Me.PBApagarPesquisa.Size = New System.Drawing.Size(27, 27)
        Me.PBApagarPesquisa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBApagarPesquisa.TabIndex = 96
        Me.PBApagarPesquisa.TabStop = False
        Me.PBApagarPesquisa.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PBDelete)
        Me.Panel1.Controls.Add(Me.LBLCDescricao)
        Me.Panel1.Controls.Add(Me.LblCCodigo)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 59)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(600, 28)
        Me.Panel1.TabIndex = 162
        '
        'LblCCodigo
        '
        Me.LblCCodigo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCCodigo.Location = New System.Drawing.Point(31, 6)
        Me.LblCCodigo.Name = "LblCCodigo"
        Me.LblCCodigo.Size = New System.Drawing.Size(84, 19)
        Me.LblCCodigo.TabIndex = 6
        Me.LblCCodigo.Text = "Código"
        Me.LblCCodigo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBLCDescricao
        '
        Me.LBLCDescricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLCDescricao.Location = New System.Drawing.Point(151, 6)
        Me.LBLCDescricao.Name = "LBLCDescricao"
        Me.LBLCDescricao.Size = New System.Drawing.Size(334, 19)
        Me.LBLCDescricao.TabIndex = 7
        Me.LBLCDescricao.Text = "Descrição"
        Me.LBLCDescricao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBDelete
        '
        Me.PBDelete.BackColor = System.Drawing.Color.White
        Me.PBDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDelete.ErrorImage = Nothing
        Me.PBDelete.Image = My.Resources.Resources.eliminar_todos_16x16
        Me.PBDelete.Location = New System.Drawing.Point(542, -1)
        Me.PBDelete.Name = "PBDelete"
        Me.PBDelete.Size = New System.Drawing.Size(27, 27)
        Me.PBDelete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDelete.TabIndex = 97
        Me.PBDelete.TabStop = False
        '
        'PBGravarBranco
        '
        Me.PBGravarBranco.BackgroundImage = My.Resources.Resources.Novo_Registo_Branco
        Me.PBGravarBranco.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBGravarBranco.Location = New System.Drawing.Point(496, 6)
        Me.PBGravarBranco.Name = "PBGravarBranco"
        Me.PBGravarBranco.Size = New System.Drawing.Size(86, 39)
        Me.PBGravarBranco.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PBGravarBranco.TabIndex = 163
        Me.PBGravarBranco.TabStop = False
        '
        'LblNovo
        '
        Me.LblNovo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblNovo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNovo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.LblNovo.Location = New System.Drawing.Point(531, 14)
        Me.LblNovo.Name = "LblNovo"
        Me.LblNovo.Size = New System.Drawing.Size(46, 19)
        Me.LblNovo.TabIndex = 164
        Me.LblNovo.Text = "NOVO"
        Me.LblNovo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 87)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(22, 390)
        Me.Panel2.TabIndex = 164
        '
        'PnlEsquerdo
        '
        Me.PnlEsquerdo.Controls.Add(Me.DGVFamilias)
        Me.PnlEsquerdo.Controls.Add(Me.Panel2)
        Me.PnlEsquerdo.Controls.Add(Me.Panel11)
        Me.PnlEsquerdo.Controls.Add(Me.Panel6)
        Me.PnlEsquerdo.Dock = System.Windows.Forms.DockStyle.Left
        Me.PnlEsquerdo.Location = New System.Drawing.Point(0, 0)
        Me.PnlEsquerdo.Name = "PnlEsquerdo"
        Me.PnlEsquerdo.Size = New System.Drawing.Size(600, 501)
        Me.PnlEsquerdo.TabIndex = 159
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape7})
        Me.ShapeContainer2.Size = New System.Drawing.Size(600, 87)
        Me.ShapeContainer2.TabIndex = 97
        Me.ShapeContainer2.TabStop = False
        '
        'RectangleShape7
        '
        Me.RectangleShape7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RectangleShape7.BackColor = System.Drawing.Color.White
        Me.RectangleShape7.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape7.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape7.CornerRadius = 5
        Me.RectangleShape7.Location = New System.Drawing.Point(309, 9)
        Me.RectangleShape7.Name = "RectangleShape7"
        Me.RectangleShape7.Size = New System.Drawing.Size(172, 31)
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        '
        'Departamento
        '
        Me.Departamento.DataPropertyName = "Departamento"
        Me.Departamento.HeaderText = "Departamento"
        Me.Departamento.Name = "Departamento"
        Me.Departamento.Visible = False
        '
        'Seccao2
        '
        Me.Seccao2.DataPropertyName = "Seccao2"
        Me.Seccao2.HeaderText = "Seccao2"
        Me.Seccao2.Name = "Seccao2"
        Me.Seccao2.Visible = False
        '
        'Seccao
        '
        Me.Seccao.DataPropertyName = "Seccao"
        Me.Seccao.HeaderText = "Seccao"
        Me.Seccao.Name = "Seccao"
        Me.Seccao.Visible = False
        '
        'Categoria
        '
        Me.Categoria.DataPropertyName = "Categoria"
        Me.Categoria.HeaderText = "Categoria"
        Me.Categoria.Name = "Categoria"
        Me.Categoria.Visible = False
        '
        'Tipo_produto
        '
        Me.Tipo_produto.DataPropertyName = "Tipo_produto"
        Me.Tipo_produto.HeaderText = "Tipo_produto"
        Me.Tipo_produto.Name = "Tipo_produto"
        Me.Tipo_produto.Visible = False
        '
        'Descricao2
        '
        Me.Descricao2.DataPropertyName = "Descricao2"
        Me.Descricao2.HeaderText = "Descricao2"
        Me.Descricao2.Name = "Descricao2"
        Me.Descricao2.Visible = False
        '
        'Column1
        '
        Me.Column1.FillWeight = 200.0!
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Image = My.Resources.Resources.eliminar_12x12_Dark
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 35
        '
        'Enviar_Teclas
        '
        Me.Enviar_Teclas.HeaderText = "Enviar_Teclas"
        Me.Enviar_Teclas.Name = "Enviar_Teclas"
        Me.Enviar_Teclas.Visible = False
        '
        'Blacklist
        '
        Me.Blacklist.HeaderText = "Blacklist"
        Me.Blacklist.Name = "Blacklist"
        Me.Blacklist.Visible = False
        '
        'Btn_rgb
        '
        Me.Btn_rgb.HeaderText = "Btn_rgb"
        Me.Btn_rgb.Name = "Btn_rgb"
        Me.Btn_rgb.Visible = False
        '
        'Btn_plt
        '
        Me.Btn_plt.HeaderText = "Btn_plt"
        Me.Btn_plt.Name = "Btn_plt"
        Me.Btn_plt.Visible = False
        '
        'Btn_fnt
        '
        Me.Btn_fnt.HeaderText = "Btn_fnt"
        Me.Btn_fnt.Name = "Btn_fnt"
        Me.Btn_fnt.Visible = False
        '
        'Grupo
        '
        Me.Grupo.HeaderText = "Grupo"
        Me.Grupo.Name = "Grupo"
        Me.Grupo.Visible = False
        '
        'No_button
        '
        Me.No_button.HeaderText = "No_button"
        Me.No_button.Name = "No_button"
        Me.No_button.Visible = False
        '
        'FamiliaSelect
        '
        Me.FamiliaSelect.HeaderText = "FamiliaSelect"
        Me.FamiliaSelect.Name = "FamiliaSelect"
        Me.FamiliaSelect.Visible = False
        '
        'Tipoiva
        '
        Me.Tipoiva.HeaderText = "Tipoiva"
        Me.Tipoiva.Name = "Tipoiva"
        Me.Tipoiva.Visible = False
        '
        'ImagemFamilia
        '
        Me.ImagemFamilia.HeaderText = "ImagemFamilia"
        Me.ImagemFamilia.Name = "ImagemFamilia"
        Me.ImagemFamilia.Visible = False
        '
        'Enviar
        '
        Me.Enviar.HeaderText = "Enviar"
        Me.Enviar.Name = "Enviar"
        Me.Enviar.Visible = False
        '
        'NomeFamilia
        '
        Me.NomeFamilia.DataPropertyName = "NomeFamilia"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Segoe UI", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NomeFamilia.DefaultCellStyle = DataGridViewCellStyle5
        Me.NomeFamilia.FillWeight = 158.3821!
        Me.NomeFamilia.HeaderText = "Família"
        Me.NomeFamilia.Name = "NomeFamilia"
        Me.NomeFamilia.Width = 395
        '
        'CodEmpresa
        '
        Me.CodEmpresa.DataPropertyName = "CodEmpresa"
        Me.CodEmpresa.HeaderText = "CodEmpresa"
        Me.CodEmpresa.Name = "CodEmpresa"
        Me.CodEmpresa.Visible = False
        '
        'CodFamilia
        '
        Me.CodFamilia.DataPropertyName = "CodFamilia"
        Me.CodFamilia.HeaderText = "CodFamilia"
        Me.CodFamilia.Name = "CodFamilia"
        Me.CodFamilia.Width = 120
        '
        'DGVFamilias
        '
        Me.DGVFamilias.AllowUserToAddRows = False
        Me.DGVFamilias.AllowUserToDeleteRows = False
        Me.DGVFamilias.AllowUserToResizeColumns = False
        Me.DGVFamilias.AllowUserToResizeRows = False
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGVFamilias.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DGVFamilias.BackgroundColor = System.Drawing.Color.White
        Me.DGVFamilias.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVFamilias.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVFamilias.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DGVFamilias.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVFamilias.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodFamilia, Me.CodEmpresa, Me.NomeFamilia, Me.Enviar, Me.ImagemFamilia, Me.Tipoiva, Me.FamiliaSelect, Me.No_button, Me.Grupo, Me.Btn_fnt, Me.Btn_plt, Me.Btn_rgb, Me.Blacklist, Me.Enviar_Teclas, Me.Column1, Me.Descricao2, Me.Tipo_produto, Me.Categoria, Me.Seccao, Me.Seccao2, Me.Departamento, Me.Column2})
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVFamilias.DefaultCellStyle = DataGridViewCellStyle8
        Me.DGVFamilias.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVFamilias.GridColor = System.Drawing.Color.White
        Me.DGVFamilias.Location = New System.Drawing.Point(22, 87)
        Me.DGVFamilias.Name = "DGVFamilias"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVFamilias.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.DGVFamilias.RowHeadersVisible = False
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle10.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.DGVFamilias.RowsDefaultCellStyle = DataGridViewCellStyle10
        Me.DGVFamilias.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVFamilias.Size = New System.Drawing.Size(578, 390)
        Me.DGVFamilias.TabIndex = 165
        Me.DGVFamilias.TabStop = False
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
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel11.Controls.Add(Me.LblContador)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel11.Location = New System.Drawing.Point(0, 477)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(600, 24)
        Me.Panel11.TabIndex = 162
        '
        'FrmFamiliasV3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1200, 600)
        Me.Controls.Add(Me.PnlMsg)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.PnlDireito)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.PnlEsqPrincipal)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.PnlSuperior)
        Me.Controls.Add(Me.PnlSuperiorBlack)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmFamiliasV3"
        Me.Text = "CYRELIN"
        Me.PnlSuperiorBlack.ResumeLayout(False)
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBReceber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEnviar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlSuperior.ResumeLayout(False)
        Me.PnlSuperiorFamilia.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBAllEmpresas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGrava, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBCancela, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlDireito.ResumeLayout(False)
        CType(Me.PBEscImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBWebCam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBTipo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBCategoria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMostrarTipos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMostrarCategorias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMostrarTip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMostrarCat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.PBEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBNao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlMsg.ResumeLayout(False)
        Me.PnlEsqPrincipal.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.PBGravarVermelho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBLupa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBApagarPesquisa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PBDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGravarBranco, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEsquerdo.ResumeLayout(False)
        CType(Me.DGVFamilias, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
