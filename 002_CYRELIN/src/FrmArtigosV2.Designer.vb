Partial Class FrmArtigosV2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmArtigosV2))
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
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PnlSuperior = New System.Windows.Forms.Panel()
        Me.LblNome = New System.Windows.Forms.Label()
        Me.PnlSuperiorBlack = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.TxtControloFNome2 = New System.Windows.Forms.TextBox()
        Me.TxtControloF2 = New System.Windows.Forms.TextBox()
        Me.TxtControloFNome = New System.Windows.Forms.TextBox()
        Me.TxtControloF = New System.Windows.Forms.TextBox()
        Me.LblReceber = New System.Windows.Forms.Label()
        Me.LblEnviar = New System.Windows.Forms.Label()
        Me.PBReceber = New System.Windows.Forms.PictureBox()
        Me.PBEnviar = New System.Windows.Forms.PictureBox()
        Me.LblCancelar = New System.Windows.Forms.Label()
        Me.PBCancelar = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSEnviarVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSReceberVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCancelarVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PnlEsqPrincipal = New System.Windows.Forms.Panel()
        Me.DGVFamilias = New System.Windows.Forms.DataGridView()
        Me.NomeFamilia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodFamilia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.LblContadorFam = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.PBApagarPesquisa = New System.Windows.Forms.PictureBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.PBChkVer = New System.Windows.Forms.PictureBox()
        Me.ChkTodas = New System.Windows.Forms.CheckBox()
        Me.LblDescFamilia = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TxtProcurarFamilias = New System.Windows.Forms.TextBox()
        Me.LblSelectF = New System.Windows.Forms.Label()
        Me.LblFamilias = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.DGVArtigos = New System.Windows.Forms.DataGridView()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.PBEditadoImg = New System.Windows.Forms.PictureBox()
        Me.LblLegenda = New System.Windows.Forms.Label()
        Me.LblContadorArt = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.LblNovo = New System.Windows.Forms.Label()
        Me.PBGravarBranco = New System.Windows.Forms.PictureBox()
        Me.PBApagarPesqArt = New System.Windows.Forms.PictureBox()
        Me.TxtProcurarArtigos = New System.Windows.Forms.TextBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.PBDelete = New System.Windows.Forms.PictureBox()
        Me.LblPreco = New System.Windows.Forms.Label()
        Me.LblDetalhes = New System.Windows.Forms.Label()
        Me.LblDesignArtigo = New System.Windows.Forms.Label()
        Me.LblCodArtigo = New System.Windows.Forms.Label()
        Me.LblIndicacao = New System.Windows.Forms.Label()
        Me.LblTexto = New System.Windows.Forms.Label()
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape9 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PBGravarVermelho = New System.Windows.Forms.PictureBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.PnlDireito = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.PnlIVASEscolha = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.PBMostrarIvas = New System.Windows.Forms.PictureBox()
        Me.CmbIVAS = New System.Windows.Forms.ComboBox()
        Me.PBFecharIVAEscolha = New System.Windows.Forms.PictureBox()
        Me.LblTextoIVA = New System.Windows.Forms.Label()
        Me.LblIvaDesc = New System.Windows.Forms.Label()
        Me.ShapeContainer8 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape14 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape8 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LblUN = New System.Windows.Forms.Label()
        Me.PnlFamiliasEscolha = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.DGVFamiliasEscolha = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.ShapeContainer10 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape11 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PBApagarPesquisaDet = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.TxtProcurarFamiliasDet = New System.Windows.Forms.TextBox()
        Me.PBFecharFamEscolha = New System.Windows.Forms.PictureBox()
        Me.LblTextoFamilia = New System.Windows.Forms.Label()
        Me.LblFamDesc = New System.Windows.Forms.Label()
        Me.ShapeContainer9 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape10 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PBUnidadesVer = New System.Windows.Forms.PictureBox()
        Me.PBIVAVer = New System.Windows.Forms.PictureBox()
        Me.PBFamVer = New System.Windows.Forms.PictureBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ChkEnviar = New System.Windows.Forms.CheckBox()
        Me.ChkEnviarPreco = New System.Windows.Forms.CheckBox()
        Me.TxtPreco4 = New System.Windows.Forms.TextBox()
        Me.TxtPreco3 = New System.Windows.Forms.TextBox()
        Me.TxtPreco2 = New System.Windows.Forms.TextBox()
        Me.TxtPreco1 = New System.Windows.Forms.TextBox()
        Me.LblPreco4 = New System.Windows.Forms.Label()
        Me.LblPreco3 = New System.Windows.Forms.Label()
        Me.LblPreco2 = New System.Windows.Forms.Label()
        Me.LblPreco1 = New System.Windows.Forms.Label()
        Me.TxtCDecimais = New System.Windows.Forms.TextBox()
        Me.LblCDecimais = New System.Windows.Forms.Label()
        Me.TxtDescUnidades = New System.Windows.Forms.TextBox()
        Me.TxtUnidades = New System.Windows.Forms.TextBox()
        Me.PBUnidadesGrey = New System.Windows.Forms.PictureBox()
        Me.LblIVA = New System.Windows.Forms.Label()
        Me.TxtDescIva = New System.Windows.Forms.TextBox()
        Me.TxtIva = New System.Windows.Forms.TextBox()
        Me.PBIVAGrey = New System.Windows.Forms.PictureBox()
        Me.TxtDescFamilia = New System.Windows.Forms.TextBox()
        Me.PBFamGrey = New System.Windows.Forms.PictureBox()
        Me.LblCodBarras = New System.Windows.Forms.Label()
        Me.TxtCodEAN = New System.Windows.Forms.TextBox()
        Me.TxtCodigo = New System.Windows.Forms.TextBox()
        Me.TxtFam = New System.Windows.Forms.TextBox()
        Me.LblFam = New System.Windows.Forms.Label()
        Me.TxtDescricao2 = New System.Windows.Forms.TextBox()
        Me.TxtDescricao = New System.Windows.Forms.TextBox()
        Me.LblDescricao2 = New System.Windows.Forms.Label()
        Me.LblDescricao = New System.Windows.Forms.Label()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.LblIndicaCampos = New System.Windows.Forms.Label()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSVerIvas = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSVerUn = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSVerFam = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCodEan2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSPreco4_2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSPreco3_2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSPreco2_2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSPreco1_2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSUnidades2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSIva2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSFam2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCodigo2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSDescricao2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSDescricao2_2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSPreco4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSPreco3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSPreco2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSPreco1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape13 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSUnidadades = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSIva = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCodEan = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSFam = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSDescricao2_1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSDescricao = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCodigo = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlSuperiorArtigo = New System.Windows.Forms.Panel()
        Me.PBCancela = New System.Windows.Forms.PictureBox()
        Me.PBGrava = New System.Windows.Forms.PictureBox()
        Me.LblGravar = New System.Windows.Forms.Label()
        Me.LblCancela = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.LblArtigoEsq = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSCancelar = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSGravar = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PBAllEmpresas = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PnlMsg = New System.Windows.Forms.Panel()
        Me.BtnCancelar = New System.Windows.Forms.Button()
        Me.lblMsg = New System.Windows.Forms.Label()
        Me.lblSuperior = New System.Windows.Forms.Label()
        Me.PBClose = New System.Windows.Forms.PictureBox()
        Me.BtnSim = New System.Windows.Forms.Button()
        Me.PBNao = New System.Windows.Forms.PictureBox()
        Me.PBEliminar = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer6 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSBorderForm = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape12 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer7 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LblTextoUN = New System.Windows.Forms.Label()
        Me.PBFecharUNEscolha = New System.Windows.Forms.PictureBox()
        Me.CmbUnidades = New System.Windows.Forms.ComboBox()
        Me.PBMostrarUnidades = New System.Windows.Forms.PictureBox()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.PnlUnidadesEscolha = New System.Windows.Forms.Panel()
        Me.LblUnDesc = New System.Windows.Forms.Label()
        Me.Codigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Designacao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Enviar = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Flg_Preco = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PnlSuperior.SuspendLayout()
        Me.PnlSuperiorBlack.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBReceber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEnviar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEsqPrincipal.SuspendLayout()
        CType(Me.DGVFamilias, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel15.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.PBApagarPesquisa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.PBChkVer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.DGVArtigos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel16.SuspendLayout()
        CType(Me.PBEditadoImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.PBGravarBranco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBApagarPesqArt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        CType(Me.PBDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGravarVermelho, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlDireito.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.PnlIVASEscolha.SuspendLayout()
        CType(Me.PBMostrarIvas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBFecharIVAEscolha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlFamiliasEscolha.SuspendLayout()
        CType(Me.DGVFamiliasEscolha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel17.SuspendLayout()
        CType(Me.PBApagarPesquisaDet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBFecharFamEscolha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBUnidadesVer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBIVAVer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBFamVer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.PBUnidadesGrey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBIVAGrey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBFamGrey, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlSuperiorArtigo.SuspendLayout()
        CType(Me.PBCancela, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGrava, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBAllEmpresas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlMsg.SuspendLayout()
        CType(Me.PBClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBNao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBFecharUNEscolha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMostrarUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlUnidadesEscolha.SuspendLayout()
        Me.SuspendLayout()
        '
        'PnlSuperior
        '
        Me.PnlSuperior.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.PnlSuperior.Controls.Add(Me.LblNome)
        Me.PnlSuperior.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperior.Location = New System.Drawing.Point(0, 0)
        Me.PnlSuperior.Name = "PnlSuperior"
        Me.PnlSuperior.Size = New System.Drawing.Size(1200, 41)
        Me.PnlSuperior.TabIndex = 95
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
        Me.LblNome.Text = "ARTIGOS"
        Me.LblNome.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PnlSuperiorBlack
        '
        Me.PnlSuperiorBlack.BackColor = System.Drawing.Color.White
        Me.PnlSuperiorBlack.Controls.Add(Me.TextBox1)
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox9)
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox8)
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox4)
        Me.PnlSuperiorBlack.Controls.Add(Me.TxtControloFNome2)
        Me.PnlSuperiorBlack.Controls.Add(Me.TxtControloF2)
        Me.PnlSuperiorBlack.Controls.Add(Me.TxtControloFNome)
        Me.PnlSuperiorBlack.Controls.Add(Me.TxtControloF)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblReceber)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblEnviar)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBReceber)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBEnviar)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblCancelar)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBCancelar)
        Me.PnlSuperiorBlack.Controls.Add(Me.ShapeContainer5)
        Me.PnlSuperiorBlack.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlSuperiorBlack.Location = New System.Drawing.Point(0, 542)
        Me.PnlSuperiorBlack.Name = "PnlSuperiorBlack"
        Me.PnlSuperiorBlack.Size = New System.Drawing.Size(1200, 58)
        Me.PnlSuperiorBlack.TabIndex = 96
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(331, 10)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(154, 22)
        Me.TextBox1.TabIndex = 178
        Me.TextBox1.Visible = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox9.BackColor = System.Drawing.Color.White
        Me.PictureBox9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox9.ErrorImage = Nothing
        Me.PictureBox9.Image = My.Resources.Resources.enviar_16x16
        Me.PictureBox9.Location = New System.Drawing.Point(1081, 18)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox9.TabIndex = 171
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox8.BackColor = System.Drawing.Color.White
        Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox8.ErrorImage = Nothing
        Me.PictureBox8.Image = My.Resources.Resources.receber_16x16
        Me.PictureBox8.Location = New System.Drawing.Point(952, 18)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox8.TabIndex = 170
        Me.PictureBox8.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.ErrorImage = Nothing
        Me.PictureBox4.Image = My.Resources.Resources.voltar_1_16x16
        Me.PictureBox4.Location = New System.Drawing.Point(38, 17)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox4.TabIndex = 172
        Me.PictureBox4.TabStop = False
        '
        'TxtControloFNome2
        '
        Me.TxtControloFNome2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtControloFNome2.Location = New System.Drawing.Point(549, 24)
        Me.TxtControloFNome2.Name = "TxtControloFNome2"
        Me.TxtControloFNome2.Size = New System.Drawing.Size(154, 22)
        Me.TxtControloFNome2.TabIndex = 177
        Me.TxtControloFNome2.Visible = False
        '
        'TxtControloF2
        '
        Me.TxtControloF2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtControloF2.Location = New System.Drawing.Point(513, 10)
        Me.TxtControloF2.Name = "TxtControloF2"
        Me.TxtControloF2.Size = New System.Drawing.Size(154, 22)
        Me.TxtControloF2.TabIndex = 176
        Me.TxtControloF2.Visible = False
        '
        'TxtControloFNome
        '
        Me.TxtControloFNome.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtControloFNome.Location = New System.Drawing.Point(168, 22)
        Me.TxtControloFNome.Name = "TxtControloFNome"
        Me.TxtControloFNome.Size = New System.Drawing.Size(154, 22)
        Me.TxtControloFNome.TabIndex = 174
        Me.TxtControloFNome.Visible = False
        '
        'TxtControloF
        '
        Me.TxtControloF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtControloF.Location = New System.Drawing.Point(147, 6)
        Me.TxtControloF.Name = "TxtControloF"
        Me.TxtControloF.Size = New System.Drawing.Size(154, 22)
        Me.TxtControloF.TabIndex = 173
        Me.TxtControloF.Visible = False
        '
        'LblReceber
        '
        Me.LblReceber.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblReceber.BackColor = System.Drawing.Color.White
        Me.LblReceber.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblReceber.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblReceber.ForeColor = System.Drawing.Color.Black
        Me.LblReceber.Location = New System.Drawing.Point(968, 18)
        Me.LblReceber.Name = "LblReceber"
        Me.LblReceber.Size = New System.Drawing.Size(73, 19)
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
        Me.LblEnviar.Location = New System.Drawing.Point(1097, 18)
        Me.LblEnviar.Name = "LblEnviar"
        Me.LblEnviar.Size = New System.Drawing.Size(71, 19)
        Me.LblEnviar.TabIndex = 168
        Me.LblEnviar.Text = "ENVIAR"
        Me.LblEnviar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PBReceber
        '
        Me.PBReceber.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBReceber.BackColor = System.Drawing.Color.White
        Me.PBReceber.BackgroundImage = CType(resources.GetObject("PBReceber.BackgroundImage"), System.Drawing.Image)
        Me.PBReceber.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBReceber.Location = New System.Drawing.Point(932, 6)
        Me.PBReceber.Name = "PBReceber"
        Me.PBReceber.Size = New System.Drawing.Size(118, 44)
        Me.PBReceber.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBReceber.TabIndex = 167
        Me.PBReceber.TabStop = False
        '
        'PBEnviar
        '
        Me.PBEnviar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBEnviar.BackColor = System.Drawing.Color.White
        Me.PBEnviar.BackgroundImage = CType(resources.GetObject("PBEnviar.BackgroundImage"), System.Drawing.Image)
        Me.PBEnviar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBEnviar.Location = New System.Drawing.Point(1061, 6)
        Me.PBEnviar.Name = "PBEnviar"
        Me.PBEnviar.Size = New System.Drawing.Size(118, 44)
        Me.PBEnviar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBEnviar.TabIndex = 166
        Me.PBEnviar.TabStop = False
        '
        'LblCancelar
        '
        Me.LblCancelar.BackColor = System.Drawing.Color.White
        Me.LblCancelar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblCancelar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCancelar.ForeColor = System.Drawing.Color.Black
        Me.LblCancelar.Location = New System.Drawing.Point(50, 17)
        Me.LblCancelar.Name = "LblCancelar"
        Me.LblCancelar.Size = New System.Drawing.Size(83, 19)
        Me.LblCancelar.TabIndex = 165
        Me.LblCancelar.Text = "CANCELAR"
        Me.LblCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PBCancelar
        '
        Me.PBCancelar.BackColor = System.Drawing.Color.White
        Me.PBCancelar.BackgroundImage = CType(resources.GetObject("PBCancelar.BackgroundImage"), System.Drawing.Image)
        Me.PBCancelar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBCancelar.Location = New System.Drawing.Point(22, 5)
        Me.PBCancelar.Name = "PBCancelar"
        Me.PBCancelar.Size = New System.Drawing.Size(118, 44)
        Me.PBCancelar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBCancelar.TabIndex = 96
        Me.PBCancelar.TabStop = False
        '
        'ShapeContainer5
        '
        Me.ShapeContainer5.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer5.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSEnviarVer, Me.RSReceberVer, Me.RSCancelarVer})
        Me.ShapeContainer5.Size = New System.Drawing.Size(1200, 58)
        Me.ShapeContainer5.TabIndex = 175
        Me.ShapeContainer5.TabStop = False
        '
        'RSEnviarVer
        '
        Me.RSEnviarVer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSEnviarVer.BorderColor = System.Drawing.Color.White
        Me.RSEnviarVer.CornerRadius = 3
        Me.RSEnviarVer.Location = New System.Drawing.Point(1066, 12)
        Me.RSEnviarVer.Name = "RSEnviarVer"
        Me.RSEnviarVer.Size = New System.Drawing.Size(109, 31)
        Me.RSEnviarVer.Visible = False
        '
        'RSReceberVer
        '
        Me.RSReceberVer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSReceberVer.BorderColor = System.Drawing.Color.White
        Me.RSReceberVer.CornerRadius = 3
        Me.RSReceberVer.Location = New System.Drawing.Point(937, 12)
        Me.RSReceberVer.Name = "RSReceberVer"
        Me.RSReceberVer.Size = New System.Drawing.Size(109, 31)
        Me.RSReceberVer.Visible = False
        '
        'RSCancelarVer
        '
        Me.RSCancelarVer.BorderColor = System.Drawing.Color.White
        Me.RSCancelarVer.CornerRadius = 3
        Me.RSCancelarVer.Location = New System.Drawing.Point(29, 10)
        Me.RSCancelarVer.Name = "RSCancelarVer"
        Me.RSCancelarVer.Size = New System.Drawing.Size(104, 31)
        Me.RSCancelarVer.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(0, 41)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(15, 501)
        Me.Panel3.TabIndex = 97
        '
        'PnlEsqPrincipal
        '
        Me.PnlEsqPrincipal.Controls.Add(Me.DGVFamilias)
        Me.PnlEsqPrincipal.Controls.Add(Me.Panel15)
        Me.PnlEsqPrincipal.Controls.Add(Me.Panel2)
        Me.PnlEsqPrincipal.Controls.Add(Me.Panel5)
        Me.PnlEsqPrincipal.Dock = System.Windows.Forms.DockStyle.Left
        Me.PnlEsqPrincipal.Location = New System.Drawing.Point(15, 41)
        Me.PnlEsqPrincipal.Name = "PnlEsqPrincipal"
        Me.PnlEsqPrincipal.Size = New System.Drawing.Size(211, 501)
        Me.PnlEsqPrincipal.TabIndex = 160
        '
        'DGVFamilias
        '
        Me.DGVFamilias.AllowUserToAddRows = False
        Me.DGVFamilias.AllowUserToDeleteRows = False
        Me.DGVFamilias.AllowUserToResizeColumns = False
        Me.DGVFamilias.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGVFamilias.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGVFamilias.BackgroundColor = System.Drawing.Color.White
        Me.DGVFamilias.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVFamilias.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVFamilias.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGVFamilias.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVFamilias.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NomeFamilia, Me.CodFamilia})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVFamilias.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGVFamilias.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVFamilias.GridColor = System.Drawing.Color.White
        Me.DGVFamilias.Location = New System.Drawing.Point(0, 87)
        Me.DGVFamilias.Name = "DGVFamilias"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVFamilias.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DGVFamilias.RowHeadersVisible = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.DGVFamilias.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DGVFamilias.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVFamilias.Size = New System.Drawing.Size(211, 361)
        Me.DGVFamilias.TabIndex = 169
        Me.DGVFamilias.TabStop = False
        '
        'NomeFamilia
        '
        Me.NomeFamilia.DataPropertyName = "NomeFamilia"
        Me.NomeFamilia.HeaderText = "NomeFamilia"
        Me.NomeFamilia.Name = "NomeFamilia"
        Me.NomeFamilia.Width = 190
        '
        'CodFamilia
        '
        Me.CodFamilia.DataPropertyName = "CodFamilia"
        Me.CodFamilia.HeaderText = "CodFamilia"
        Me.CodFamilia.Name = "CodFamilia"
        Me.CodFamilia.Visible = False
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.White
        Me.Panel15.Controls.Add(Me.LblContadorFam)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel15.Location = New System.Drawing.Point(0, 448)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(211, 29)
        Me.Panel15.TabIndex = 168
        '
        'LblContadorFam
        '
        Me.LblContadorFam.AutoSize = True
        Me.LblContadorFam.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblContadorFam.Location = New System.Drawing.Point(4, 10)
        Me.LblContadorFam.Name = "LblContadorFam"
        Me.LblContadorFam.Size = New System.Drawing.Size(0, 13)
        Me.LblContadorFam.TabIndex = 2
        Me.LblContadorFam.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 477)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(211, 24)
        Me.Panel2.TabIndex = 166
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.Controls.Add(Me.PBApagarPesquisa)
        Me.Panel5.Controls.Add(Me.Panel7)
        Me.Panel5.Controls.Add(Me.PictureBox2)
        Me.Panel5.Controls.Add(Me.TxtProcurarFamilias)
        Me.Panel5.Controls.Add(Me.LblSelectF)
        Me.Panel5.Controls.Add(Me.LblFamilias)
        Me.Panel5.Controls.Add(Me.ShapeContainer2)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(211, 87)
        Me.Panel5.TabIndex = 160
        '
        'PBApagarPesquisa
        '
        Me.PBApagarPesquisa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBApagarPesquisa.BackColor = System.Drawing.Color.White
        Me.PBApagarPesquisa.ErrorImage = Nothing
        Me.PBApagarPesquisa.Image = CType(resources.GetObject("PBApagarPesquisa.Image"), System.Drawing.Image)
        Me.PBApagarPesquisa.Location = New System.Drawing.Point(177, 10)
        Me.PBApagarPesquisa.Name = "PBApagarPesquisa"
        Me.PBApagarPesquisa.Size = New System.Drawing.Size(27, 27)
        Me.PBApagarPesquisa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBApagarPesquisa.TabIndex = 167
        Me.PBApagarPesquisa.TabStop = False
        Me.PBApagarPesquisa.Visible = False
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.PBChkVer)
        Me.Panel7.Controls.Add(Me.ChkTodas)
        Me.Panel7.Controls.Add(Me.LblDescFamilia)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel7.Location = New System.Drawing.Point(0, 59)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(211, 28)
        Me.Panel7.TabIndex = 162
        '
        'PBChkVer
        '
        Me.PBChkVer.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PBChkVer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBChkVer.ErrorImage = Nothing
        Me.PBChkVer.Image = My.Resources.Resources.check_10x10_White
        Me.PBChkVer.Location = New System.Drawing.Point(176, 7)
        Me.PBChkVer.Name = "PBChkVer"
        Me.PBChkVer.Size = New System.Drawing.Size(14, 13)
        Me.PBChkVer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBChkVer.TabIndex = 179
        Me.PBChkVer.TabStop = False
        Me.PBChkVer.Visible = False
        '
        'ChkTodas
        '
        Me.ChkTodas.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkTodas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChkTodas.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkTodas.Location = New System.Drawing.Point(93, 6)
        Me.ChkTodas.Name = "ChkTodas"
        Me.ChkTodas.Size = New System.Drawing.Size(97, 16)
        Me.ChkTodas.TabIndex = 169
        Me.ChkTodas.Text = "Ver Todas"
        Me.ChkTodas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkTodas.UseVisualStyleBackColor = True
        '
        'LblDescFamilia
        '
        Me.LblDescFamilia.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescFamilia.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LblDescFamilia.Location = New System.Drawing.Point(9, 5)
        Me.LblDescFamilia.Name = "LblDescFamilia"
        Me.LblDescFamilia.Size = New System.Drawing.Size(195, 19)
        Me.LblDescFamilia.TabIndex = 7
        Me.LblDescFamilia.Text = "Descrição"
        Me.LblDescFamilia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(78, 10)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(30, 27)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 166
        Me.PictureBox2.TabStop = False
        '
        'TxtProcurarFamilias
        '
        Me.TxtProcurarFamilias.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtProcurarFamilias.BackColor = System.Drawing.Color.White
        Me.TxtProcurarFamilias.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtProcurarFamilias.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtProcurarFamilias.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtProcurarFamilias.Location = New System.Drawing.Point(110, 15)
        Me.TxtProcurarFamilias.Name = "TxtProcurarFamilias"
        Me.TxtProcurarFamilias.Size = New System.Drawing.Size(66, 16)
        Me.TxtProcurarFamilias.TabIndex = 165
        Me.TxtProcurarFamilias.TabStop = False
        Me.TxtProcurarFamilias.Text = "Pesquisar"
        '
        'LblSelectF
        '
        Me.LblSelectF.AutoSize = True
        Me.LblSelectF.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSelectF.Location = New System.Drawing.Point(6, 24)
        Me.LblSelectF.Name = "LblSelectF"
        Me.LblSelectF.Size = New System.Drawing.Size(61, 15)
        Me.LblSelectF.TabIndex = 2
        Me.LblSelectF.Text = "Selecionar"
        '
        'LblFamilias
        '
        Me.LblFamilias.AutoSize = True
        Me.LblFamilias.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFamilias.Location = New System.Drawing.Point(6, 8)
        Me.LblFamilias.Name = "LblFamilias"
        Me.LblFamilias.Size = New System.Drawing.Size(59, 17)
        Me.LblFamilias.TabIndex = 0
        Me.LblFamilias.Text = "Famílias"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape7})
        Me.ShapeContainer2.Size = New System.Drawing.Size(211, 87)
        Me.ShapeContainer2.TabIndex = 168
        Me.ShapeContainer2.TabStop = False
        '
        'RectangleShape7
        '
        Me.RectangleShape7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RectangleShape7.BackColor = System.Drawing.Color.White
        Me.RectangleShape7.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape7.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape7.CornerRadius = 5
        Me.RectangleShape7.Location = New System.Drawing.Point(74, 7)
        Me.RectangleShape7.Name = "RectangleShape7"
        Me.RectangleShape7.Size = New System.Drawing.Size(133, 32)
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(226, 41)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(15, 501)
        Me.Panel1.TabIndex = 161
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Controls.Add(Me.DGVArtigos)
        Me.Panel6.Controls.Add(Me.Panel16)
        Me.Panel6.Controls.Add(Me.Panel8)
        Me.Panel6.Controls.Add(Me.Panel9)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel6.Location = New System.Drawing.Point(241, 41)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(447, 501)
        Me.Panel6.TabIndex = 162
        '
        'DGVArtigos
        '
        Me.DGVArtigos.AllowUserToAddRows = False
        Me.DGVArtigos.AllowUserToDeleteRows = False
        Me.DGVArtigos.AllowUserToResizeColumns = False
        Me.DGVArtigos.AllowUserToResizeRows = False
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.DGVArtigos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DGVArtigos.BackgroundColor = System.Drawing.Color.White
        Me.DGVArtigos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVArtigos.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVArtigos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DGVArtigos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVArtigos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Codigo, Me.Designacao, Me.Enviar, Me.Flg_Preco, Me.Column2, Me.Column1, Me.Column3})
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVArtigos.DefaultCellStyle = DataGridViewCellStyle8
        Me.DGVArtigos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVArtigos.GridColor = System.Drawing.Color.White
        Me.DGVArtigos.Location = New System.Drawing.Point(0, 87)
        Me.DGVArtigos.Name = "DGVArtigos"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVArtigos.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.DGVArtigos.RowHeadersVisible = False
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle10.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.DGVArtigos.RowsDefaultCellStyle = DataGridViewCellStyle10
        Me.DGVArtigos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVArtigos.Size = New System.Drawing.Size(447, 361)
        Me.DGVArtigos.TabIndex = 167
        Me.DGVArtigos.TabStop = False
        Me.DGVArtigos.Visible = False
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.White
        Me.Panel16.Controls.Add(Me.PBEditadoImg)
        Me.Panel16.Controls.Add(Me.LblLegenda)
        Me.Panel16.Controls.Add(Me.LblContadorArt)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel16.Location = New System.Drawing.Point(0, 448)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(447, 29)
        Me.Panel16.TabIndex = 166
        '
        'PBEditadoImg
        '
        Me.PBEditadoImg.BackColor = System.Drawing.Color.White
        Me.PBEditadoImg.ErrorImage = Nothing
        Me.PBEditadoImg.Image = CType(resources.GetObject("PBEditadoImg.Image"), System.Drawing.Image)
        Me.PBEditadoImg.Location = New System.Drawing.Point(353, 6)
        Me.PBEditadoImg.Name = "PBEditadoImg"
        Me.PBEditadoImg.Size = New System.Drawing.Size(20, 21)
        Me.PBEditadoImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBEditadoImg.TabIndex = 174
        Me.PBEditadoImg.TabStop = False
        '
        'LblLegenda
        '
        Me.LblLegenda.AutoSize = True
        Me.LblLegenda.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLegenda.ForeColor = System.Drawing.Color.Silver
        Me.LblLegenda.Location = New System.Drawing.Point(379, 9)
        Me.LblLegenda.Name = "LblLegenda"
        Me.LblLegenda.Size = New System.Drawing.Size(0, 13)
        Me.LblLegenda.TabIndex = 2
        Me.LblLegenda.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblContadorArt
        '
        Me.LblContadorArt.AutoSize = True
        Me.LblContadorArt.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblContadorArt.Location = New System.Drawing.Point(3, 9)
        Me.LblContadorArt.Name = "LblContadorArt"
        Me.LblContadorArt.Size = New System.Drawing.Size(0, 13)
        Me.LblContadorArt.TabIndex = 1
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel8.Location = New System.Drawing.Point(0, 477)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(447, 24)
        Me.Panel8.TabIndex = 162
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.White
        Me.Panel9.Controls.Add(Me.LblNovo)
        Me.Panel9.Controls.Add(Me.PBGravarBranco)
        Me.Panel9.Controls.Add(Me.PBApagarPesqArt)
        Me.Panel9.Controls.Add(Me.TxtProcurarArtigos)
        Me.Panel9.Controls.Add(Me.PictureBox3)
        Me.Panel9.Controls.Add(Me.Panel10)
        Me.Panel9.Controls.Add(Me.LblIndicacao)
        Me.Panel9.Controls.Add(Me.LblTexto)
        Me.Panel9.Controls.Add(Me.ShapeContainer4)
        Me.Panel9.Controls.Add(Me.PBGravarVermelho)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(447, 87)
        Me.Panel9.TabIndex = 160
        '
        'LblNovo
        '
        Me.LblNovo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblNovo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNovo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.LblNovo.Location = New System.Drawing.Point(385, 12)
        Me.LblNovo.Name = "LblNovo"
        Me.LblNovo.Size = New System.Drawing.Size(49, 19)
        Me.LblNovo.TabIndex = 174
        Me.LblNovo.Text = "NOVO"
        Me.LblNovo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBGravarBranco
        '
        Me.PBGravarBranco.BackgroundImage = My.Resources.Resources.Novo_Registo_Branco
        Me.PBGravarBranco.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBGravarBranco.Location = New System.Drawing.Point(353, 4)
        Me.PBGravarBranco.Name = "PBGravarBranco"
        Me.PBGravarBranco.Size = New System.Drawing.Size(86, 39)
        Me.PBGravarBranco.TabIndex = 172
        Me.PBGravarBranco.TabStop = False
        '
        'PBApagarPesqArt
        '
        Me.PBApagarPesqArt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBApagarPesqArt.BackColor = System.Drawing.Color.White
        Me.PBApagarPesqArt.ErrorImage = Nothing
        Me.PBApagarPesqArt.Image = CType(resources.GetObject("PBApagarPesqArt.Image"), System.Drawing.Image)
        Me.PBApagarPesqArt.Location = New System.Drawing.Point(314, 11)
        Me.PBApagarPesqArt.Name = "PBApagarPesqArt"
        Me.PBApagarPesqArt.Size = New System.Drawing.Size(27, 27)
        Me.PBApagarPesqArt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBApagarPesqArt.TabIndex = 171
        Me.PBApagarPesqArt.TabStop = False
        Me.PBApagarPesqArt.Visible = False
        '
        'TxtProcurarArtigos
        '
        Me.TxtProcurarArtigos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtProcurarArtigos.BackColor = System.Drawing.Color.White
        Me.TxtProcurarArtigos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtProcurarArtigos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtProcurarArtigos.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtProcurarArtigos.Location = New System.Drawing.Point(246, 16)
        Me.TxtProcurarArtigos.Name = "TxtProcurarArtigos"
        Me.TxtProcurarArtigos.Size = New System.Drawing.Size(65, 16)
        Me.TxtProcurarArtigos.TabIndex = 170
        Me.TxtProcurarArtigos.TabStop = False
        Me.TxtProcurarArtigos.Text = "Pesquisar"
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(214, 11)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(30, 27)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox3.TabIndex = 169
        Me.PictureBox3.TabStop = False
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.PBDelete)
        Me.Panel10.Controls.Add(Me.LblPreco)
        Me.Panel10.Controls.Add(Me.LblDetalhes)
        Me.Panel10.Controls.Add(Me.LblDesignArtigo)
        Me.Panel10.Controls.Add(Me.LblCodArtigo)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel10.Location = New System.Drawing.Point(0, 59)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(447, 28)
        Me.Panel10.TabIndex = 162
        '
        'PBDelete
        '
        Me.PBDelete.BackColor = System.Drawing.Color.White
        Me.PBDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDelete.ErrorImage = Nothing
        Me.PBDelete.Image = My.Resources.Resources.eliminar_todos_16x16
        Me.PBDelete.Location = New System.Drawing.Point(402, 1)
        Me.PBDelete.Name = "PBDelete"
        Me.PBDelete.Size = New System.Drawing.Size(27, 27)
        Me.PBDelete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDelete.TabIndex = 98
        Me.PBDelete.TabStop = False
        '
        'LblPreco
        '
        Me.LblPreco.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPreco.Location = New System.Drawing.Point(332, 6)
        Me.LblPreco.Name = "LblPreco"
        Me.LblPreco.Size = New System.Drawing.Size(50, 19)
        Me.LblPreco.TabIndex = 11
        Me.LblPreco.Text = "Preço"
        Me.LblPreco.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDetalhes
        '
        Me.LblDetalhes.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDetalhes.Location = New System.Drawing.Point(263, 5)
        Me.LblDetalhes.Name = "LblDetalhes"
        Me.LblDetalhes.Size = New System.Drawing.Size(60, 19)
        Me.LblDetalhes.TabIndex = 10
        Me.LblDetalhes.Text = "Detalhes"
        Me.LblDetalhes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDesignArtigo
        '
        Me.LblDesignArtigo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDesignArtigo.Location = New System.Drawing.Point(86, 5)
        Me.LblDesignArtigo.Name = "LblDesignArtigo"
        Me.LblDesignArtigo.Size = New System.Drawing.Size(167, 19)
        Me.LblDesignArtigo.TabIndex = 9
        Me.LblDesignArtigo.Text = "Descrição"
        Me.LblDesignArtigo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCodArtigo
        '
        Me.LblCodArtigo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodArtigo.Location = New System.Drawing.Point(7, 5)
        Me.LblCodArtigo.Name = "LblCodArtigo"
        Me.LblCodArtigo.Size = New System.Drawing.Size(53, 19)
        Me.LblCodArtigo.TabIndex = 8
        Me.LblCodArtigo.Text = "Código"
        Me.LblCodArtigo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblIndicacao
        '
        Me.LblIndicacao.AutoSize = True
        Me.LblIndicacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIndicacao.Location = New System.Drawing.Point(6, 24)
        Me.LblIndicacao.Name = "LblIndicacao"
        Me.LblIndicacao.Size = New System.Drawing.Size(194, 15)
        Me.LblIndicacao.TabIndex = 2
        Me.LblIndicacao.Text = "Selecione o artigo para poder editar"
        '
        'LblTexto
        '
        Me.LblTexto.AutoSize = True
        Me.LblTexto.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTexto.Location = New System.Drawing.Point(6, 8)
        Me.LblTexto.Name = "LblTexto"
        Me.LblTexto.Size = New System.Drawing.Size(105, 17)
        Me.LblTexto.TabIndex = 0
        Me.LblTexto.Text = "Lista de Artigos"
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape9})
        Me.ShapeContainer4.Size = New System.Drawing.Size(447, 87)
        Me.ShapeContainer4.TabIndex = 163
        Me.ShapeContainer4.TabStop = False
        '
        'RectangleShape9
        '
        Me.RectangleShape9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RectangleShape9.BackColor = System.Drawing.Color.White
        Me.RectangleShape9.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape9.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape9.CornerRadius = 5
        Me.RectangleShape9.Location = New System.Drawing.Point(210, 8)
        Me.RectangleShape9.Name = "RectangleShape9"
        Me.RectangleShape9.Size = New System.Drawing.Size(137, 32)
        '
        'PBGravarVermelho
        '
        Me.PBGravarVermelho.BackgroundImage = My.Resources.Resources.Novo_Registo_Vermelho
        Me.PBGravarVermelho.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PBGravarVermelho.Location = New System.Drawing.Point(353, 4)
        Me.PBGravarVermelho.Name = "PBGravarVermelho"
        Me.PBGravarVermelho.Size = New System.Drawing.Size(88, 40)
        Me.PBGravarVermelho.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PBGravarVermelho.TabIndex = 175
        Me.PBGravarVermelho.TabStop = False
        Me.PBGravarVermelho.Visible = False
        '
        'Panel11
        '
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel11.Location = New System.Drawing.Point(688, 41)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(15, 501)
        Me.Panel11.TabIndex = 163
        '
        'PnlDireito
        '
        Me.PnlDireito.Controls.Add(Me.Panel12)
        Me.PnlDireito.Controls.Add(Me.PnlSuperiorArtigo)
        Me.PnlDireito.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlDireito.Location = New System.Drawing.Point(703, 41)
        Me.PnlDireito.Name = "PnlDireito"
        Me.PnlDireito.Size = New System.Drawing.Size(497, 501)
        Me.PnlDireito.TabIndex = 164
        Me.PnlDireito.Visible = False
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.White
        Me.Panel12.Controls.Add(Me.PnlIVASEscolha)
        Me.Panel12.Controls.Add(Me.LblUN)
        Me.Panel12.Controls.Add(Me.PnlFamiliasEscolha)
        Me.Panel12.Controls.Add(Me.PBUnidadesVer)
        Me.Panel12.Controls.Add(Me.PBIVAVer)
        Me.Panel12.Controls.Add(Me.PBFamVer)
        Me.Panel12.Controls.Add(Me.Panel13)
        Me.Panel12.Controls.Add(Me.Panel4)
        Me.Panel12.Controls.Add(Me.TxtPreco4)
        Me.Panel12.Controls.Add(Me.TxtPreco3)
        Me.Panel12.Controls.Add(Me.TxtPreco2)
        Me.Panel12.Controls.Add(Me.TxtPreco1)
        Me.Panel12.Controls.Add(Me.LblPreco4)
        Me.Panel12.Controls.Add(Me.LblPreco3)
        Me.Panel12.Controls.Add(Me.LblPreco2)
        Me.Panel12.Controls.Add(Me.LblPreco1)
        Me.Panel12.Controls.Add(Me.TxtCDecimais)
        Me.Panel12.Controls.Add(Me.LblCDecimais)
        Me.Panel12.Controls.Add(Me.TxtDescUnidades)
        Me.Panel12.Controls.Add(Me.TxtUnidades)
        Me.Panel12.Controls.Add(Me.PBUnidadesGrey)
        Me.Panel12.Controls.Add(Me.LblIVA)
        Me.Panel12.Controls.Add(Me.TxtDescIva)
        Me.Panel12.Controls.Add(Me.TxtIva)
        Me.Panel12.Controls.Add(Me.PBIVAGrey)
        Me.Panel12.Controls.Add(Me.TxtDescFamilia)
        Me.Panel12.Controls.Add(Me.PBFamGrey)
        Me.Panel12.Controls.Add(Me.LblCodBarras)
        Me.Panel12.Controls.Add(Me.TxtCodEAN)
        Me.Panel12.Controls.Add(Me.TxtCodigo)
        Me.Panel12.Controls.Add(Me.TxtFam)
        Me.Panel12.Controls.Add(Me.LblFam)
        Me.Panel12.Controls.Add(Me.TxtDescricao2)
        Me.Panel12.Controls.Add(Me.TxtDescricao)
        Me.Panel12.Controls.Add(Me.LblDescricao2)
        Me.Panel12.Controls.Add(Me.LblDescricao)
        Me.Panel12.Controls.Add(Me.LblCodigo)
        Me.Panel12.Controls.Add(Me.LblIndicaCampos)
        Me.Panel12.Controls.Add(Me.ShapeContainer3)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(0, 59)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(497, 442)
        Me.Panel12.TabIndex = 163
        '
        'PnlIVASEscolha
        '
        Me.PnlIVASEscolha.Controls.Add(Me.Panel19)
        Me.PnlIVASEscolha.Controls.Add(Me.PBMostrarIvas)
        Me.PnlIVASEscolha.Controls.Add(Me.CmbIVAS)
        Me.PnlIVASEscolha.Controls.Add(Me.PBFecharIVAEscolha)
        Me.PnlIVASEscolha.Controls.Add(Me.LblTextoIVA)
        Me.PnlIVASEscolha.Controls.Add(Me.LblIvaDesc)
        Me.PnlIVASEscolha.Controls.Add(Me.ShapeContainer8)
        Me.PnlIVASEscolha.Location = New System.Drawing.Point(226, 113)
        Me.PnlIVASEscolha.Name = "PnlIVASEscolha"
        Me.PnlIVASEscolha.Size = New System.Drawing.Size(177, 126)
        Me.PnlIVASEscolha.TabIndex = 206
        Me.PnlIVASEscolha.Visible = False
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Panel19.Location = New System.Drawing.Point(0, -2)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(2, 131)
        Me.Panel19.TabIndex = 212
        '
        'PBMostrarIvas
        '
        Me.PBMostrarIvas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMostrarIvas.Image = CType(resources.GetObject("PBMostrarIvas.Image"), System.Drawing.Image)
        Me.PBMostrarIvas.Location = New System.Drawing.Point(142, 79)
        Me.PBMostrarIvas.Name = "PBMostrarIvas"
        Me.PBMostrarIvas.Size = New System.Drawing.Size(22, 22)
        Me.PBMostrarIvas.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMostrarIvas.TabIndex = 210
        Me.PBMostrarIvas.TabStop = False
        '
        'CmbIVAS
        '
        Me.CmbIVAS.BackColor = System.Drawing.Color.White
        Me.CmbIVAS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbIVAS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbIVAS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbIVAS.Location = New System.Drawing.Point(10, 79)
        Me.CmbIVAS.Name = "CmbIVAS"
        Me.CmbIVAS.Size = New System.Drawing.Size(155, 23)
        Me.CmbIVAS.TabIndex = 208
        Me.CmbIVAS.Tag = ""
        '
        'PBFecharIVAEscolha
        '
        Me.PBFecharIVAEscolha.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBFecharIVAEscolha.BackColor = System.Drawing.Color.White
        Me.PBFecharIVAEscolha.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBFecharIVAEscolha.ErrorImage = Nothing
        Me.PBFecharIVAEscolha.Image = CType(resources.GetObject("PBFecharIVAEscolha.Image"), System.Drawing.Image)
        Me.PBFecharIVAEscolha.Location = New System.Drawing.Point(154, 2)
        Me.PBFecharIVAEscolha.Name = "PBFecharIVAEscolha"
        Me.PBFecharIVAEscolha.Size = New System.Drawing.Size(20, 20)
        Me.PBFecharIVAEscolha.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBFecharIVAEscolha.TabIndex = 207
        Me.PBFecharIVAEscolha.TabStop = False
        '
        'LblTextoIVA
        '
        Me.LblTextoIVA.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTextoIVA.Location = New System.Drawing.Point(8, 25)
        Me.LblTextoIVA.Name = "LblTextoIVA"
        Me.LblTextoIVA.Size = New System.Drawing.Size(160, 46)
        Me.LblTextoIVA.TabIndex = 185
        Me.LblTextoIVA.Text = "Selecione a percentagem de IVA a aplicar ao Artigo"
        '
        'LblIvaDesc
        '
        Me.LblIvaDesc.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIvaDesc.Location = New System.Drawing.Point(8, 5)
        Me.LblIvaDesc.Name = "LblIvaDesc"
        Me.LblIvaDesc.Size = New System.Drawing.Size(67, 15)
        Me.LblIvaDesc.TabIndex = 184
        Me.LblIvaDesc.Text = "IVA"
        '
        'ShapeContainer8
        '
        Me.ShapeContainer8.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer8.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer8.Name = "ShapeContainer8"
        Me.ShapeContainer8.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape14, Me.RectangleShape8, Me.RectangleShape4})
        Me.ShapeContainer8.Size = New System.Drawing.Size(177, 126)
        Me.ShapeContainer8.TabIndex = 209
        Me.ShapeContainer8.TabStop = False
        '
        'RectangleShape14
        '
        Me.RectangleShape14.BackColor = System.Drawing.Color.White
        Me.RectangleShape14.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape14.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape14.CornerRadius = 5
        Me.RectangleShape14.Location = New System.Drawing.Point(7, 74)
        Me.RectangleShape14.Name = "RectangleShape14"
        Me.RectangleShape14.Size = New System.Drawing.Size(161, 32)
        '
        'RectangleShape8
        '
        Me.RectangleShape8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RectangleShape8.CornerRadius = 3
        Me.RectangleShape8.FillColor = System.Drawing.Color.White
        Me.RectangleShape8.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape8.Location = New System.Drawing.Point(0, 0)
        Me.RectangleShape8.Name = "RectangleShape8"
        Me.RectangleShape8.Size = New System.Drawing.Size(176, 125)
        '
        'RectangleShape4
        '
        Me.RectangleShape4.BackColor = System.Drawing.Color.White
        Me.RectangleShape4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape4.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape4.CornerRadius = 5
        Me.RectangleShape4.Location = New System.Drawing.Point(9, 76)
        Me.RectangleShape4.Name = "RectangleShape1"
        Me.RectangleShape4.Size = New System.Drawing.Size(121, 28)
        Me.RectangleShape4.Visible = False
        '
        'LblUN
        '
        Me.LblUN.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUN.Location = New System.Drawing.Point(15, 276)
        Me.LblUN.Name = "LblUN"
        Me.LblUN.Size = New System.Drawing.Size(67, 15)
        Me.LblUN.TabIndex = 183
        Me.LblUN.Text = "Unidades"
        '
        'PnlFamiliasEscolha
        '
        Me.PnlFamiliasEscolha.Controls.Add(Me.Panel20)
        Me.PnlFamiliasEscolha.Controls.Add(Me.DGVFamiliasEscolha)
        Me.PnlFamiliasEscolha.Controls.Add(Me.Panel17)
        Me.PnlFamiliasEscolha.Controls.Add(Me.PBApagarPesquisaDet)
        Me.PnlFamiliasEscolha.Controls.Add(Me.PictureBox6)
        Me.PnlFamiliasEscolha.Controls.Add(Me.TxtProcurarFamiliasDet)
        Me.PnlFamiliasEscolha.Controls.Add(Me.PBFecharFamEscolha)
        Me.PnlFamiliasEscolha.Controls.Add(Me.LblTextoFamilia)
        Me.PnlFamiliasEscolha.Controls.Add(Me.LblFamDesc)
        Me.PnlFamiliasEscolha.Controls.Add(Me.ShapeContainer9)
        Me.PnlFamiliasEscolha.Location = New System.Drawing.Point(11, 12)
        Me.PnlFamiliasEscolha.Name = "PnlFamiliasEscolha"
        Me.PnlFamiliasEscolha.Size = New System.Drawing.Size(244, 227)
        Me.PnlFamiliasEscolha.TabIndex = 203
        Me.PnlFamiliasEscolha.Visible = False
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Panel20.Location = New System.Drawing.Point(0, -2)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(2, 230)
        Me.Panel20.TabIndex = 212
        '
        'DGVFamiliasEscolha
        '
        Me.DGVFamiliasEscolha.AllowUserToAddRows = False
        Me.DGVFamiliasEscolha.AllowUserToResizeColumns = False
        Me.DGVFamiliasEscolha.AllowUserToResizeRows = False
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGVFamiliasEscolha.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.DGVFamiliasEscolha.BackgroundColor = System.Drawing.Color.White
        Me.DGVFamiliasEscolha.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVFamiliasEscolha.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVFamiliasEscolha.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.DGVFamiliasEscolha.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVFamiliasEscolha.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVFamiliasEscolha.DefaultCellStyle = DataGridViewCellStyle13
        Me.DGVFamiliasEscolha.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DGVFamiliasEscolha.GridColor = System.Drawing.Color.White
        Me.DGVFamiliasEscolha.Location = New System.Drawing.Point(0, 89)
        Me.DGVFamiliasEscolha.Name = "DGVFamiliasEscolha"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVFamiliasEscolha.RowHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.DGVFamiliasEscolha.RowHeadersVisible = False
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle15.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.DGVFamiliasEscolha.RowsDefaultCellStyle = DataGridViewCellStyle15
        Me.DGVFamiliasEscolha.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVFamiliasEscolha.Size = New System.Drawing.Size(244, 128)
        Me.DGVFamiliasEscolha.TabIndex = 220
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "NomeFamilia"
        Me.DataGridViewTextBoxColumn1.HeaderText = "NomeFamilia"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 220
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CodFamilia"
        Me.DataGridViewTextBoxColumn2.HeaderText = "CodFamilia"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.White
        Me.Panel17.Controls.Add(Me.ShapeContainer10)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel17.Location = New System.Drawing.Point(0, 217)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(244, 10)
        Me.Panel17.TabIndex = 219
        '
        'ShapeContainer10
        '
        Me.ShapeContainer10.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer10.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer10.Name = "ShapeContainer10"
        Me.ShapeContainer10.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape11})
        Me.ShapeContainer10.Size = New System.Drawing.Size(244, 10)
        Me.ShapeContainer10.TabIndex = 0
        Me.ShapeContainer10.TabStop = False
        '
        'RectangleShape11
        '
        Me.RectangleShape11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RectangleShape11.FillColor = System.Drawing.Color.White
        Me.RectangleShape11.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape11.Location = New System.Drawing.Point(2, 9)
        Me.RectangleShape11.Name = "RectangleShape11"
        Me.RectangleShape11.Size = New System.Drawing.Size(241, 0)
        '
        'PBApagarPesquisaDet
        '
        Me.PBApagarPesquisaDet.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBApagarPesquisaDet.BackColor = System.Drawing.Color.White
        Me.PBApagarPesquisaDet.ErrorImage = Nothing
        Me.PBApagarPesquisaDet.Image = CType(resources.GetObject("PBApagarPesquisaDet.Image"), System.Drawing.Image)
        Me.PBApagarPesquisaDet.Location = New System.Drawing.Point(203, 59)
        Me.PBApagarPesquisaDet.Name = "PBApagarPesquisaDet"
        Me.PBApagarPesquisaDet.Size = New System.Drawing.Size(27, 27)
        Me.PBApagarPesquisaDet.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBApagarPesquisaDet.TabIndex = 215
        Me.PBApagarPesquisaDet.TabStop = False
        Me.PBApagarPesquisaDet.Visible = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox6.BackColor = System.Drawing.Color.White
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(13, 59)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(30, 27)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox6.TabIndex = 214
        Me.PictureBox6.TabStop = False
        '
        'TxtProcurarFamiliasDet
        '
        Me.TxtProcurarFamiliasDet.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtProcurarFamiliasDet.BackColor = System.Drawing.Color.White
        Me.TxtProcurarFamiliasDet.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtProcurarFamiliasDet.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtProcurarFamiliasDet.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtProcurarFamiliasDet.Location = New System.Drawing.Point(49, 63)
        Me.TxtProcurarFamiliasDet.Multiline = True
        Me.TxtProcurarFamiliasDet.Name = "TxtProcurarFamiliasDet"
        Me.TxtProcurarFamiliasDet.Size = New System.Drawing.Size(149, 20)
        Me.TxtProcurarFamiliasDet.TabIndex = 213
        Me.TxtProcurarFamiliasDet.Text = "Pesquisar"
        '
        'PBFecharFamEscolha
        '
        Me.PBFecharFamEscolha.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBFecharFamEscolha.BackColor = System.Drawing.Color.White
        Me.PBFecharFamEscolha.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBFecharFamEscolha.ErrorImage = Nothing
        Me.PBFecharFamEscolha.Image = CType(resources.GetObject("PBFecharFamEscolha.Image"), System.Drawing.Image)
        Me.PBFecharFamEscolha.Location = New System.Drawing.Point(221, 2)
        Me.PBFecharFamEscolha.Name = "PBFecharFamEscolha"
        Me.PBFecharFamEscolha.Size = New System.Drawing.Size(20, 20)
        Me.PBFecharFamEscolha.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBFecharFamEscolha.TabIndex = 207
        Me.PBFecharFamEscolha.TabStop = False
        '
        'LblTextoFamilia
        '
        Me.LblTextoFamilia.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTextoFamilia.Location = New System.Drawing.Point(8, 25)
        Me.LblTextoFamilia.Name = "LblTextoFamilia"
        Me.LblTextoFamilia.Size = New System.Drawing.Size(226, 30)
        Me.LblTextoFamilia.TabIndex = 185
        Me.LblTextoFamilia.Text = "Selecione a família a aplicar ao Artigo"
        '
        'LblFamDesc
        '
        Me.LblFamDesc.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFamDesc.Location = New System.Drawing.Point(8, 5)
        Me.LblFamDesc.Name = "LblFamDesc"
        Me.LblFamDesc.Size = New System.Drawing.Size(67, 15)
        Me.LblFamDesc.TabIndex = 184
        Me.LblFamDesc.Text = "Famílias"
        '
        'ShapeContainer9
        '
        Me.ShapeContainer9.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer9.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer9.Name = "ShapeContainer9"
        Me.ShapeContainer9.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape10, Me.RectangleShape5})
        Me.ShapeContainer9.Size = New System.Drawing.Size(244, 227)
        Me.ShapeContainer9.TabIndex = 218
        Me.ShapeContainer9.TabStop = False
        '
        'RectangleShape10
        '
        Me.RectangleShape10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RectangleShape10.CornerRadius = 3
        Me.RectangleShape10.FillColor = System.Drawing.Color.White
        Me.RectangleShape10.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape10.Location = New System.Drawing.Point(0, 0)
        Me.RectangleShape10.Name = "RectangleShape10"
        Me.RectangleShape10.Size = New System.Drawing.Size(242, 222)
        '
        'RectangleShape5
        '
        Me.RectangleShape5.BackColor = System.Drawing.Color.White
        Me.RectangleShape5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape5.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape5.CornerRadius = 5
        Me.RectangleShape5.Location = New System.Drawing.Point(9, 59)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(221, 28)
        Me.RectangleShape5.Visible = False
        '
        'PBUnidadesVer
        '
        Me.PBUnidadesVer.BackColor = System.Drawing.Color.White
        Me.PBUnidadesVer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBUnidadesVer.ErrorImage = Nothing
        Me.PBUnidadesVer.Image = My.Resources.Resources.mais_12x12
        Me.PBUnidadesVer.Location = New System.Drawing.Point(19, 297)
        Me.PBUnidadesVer.Name = "PBUnidadesVer"
        Me.PBUnidadesVer.Size = New System.Drawing.Size(20, 21)
        Me.PBUnidadesVer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBUnidadesVer.TabIndex = 200
        Me.PBUnidadesVer.TabStop = False
        Me.PBUnidadesVer.Visible = False
        '
        'PBIVAVer
        '
        Me.PBIVAVer.BackColor = System.Drawing.Color.White
        Me.PBIVAVer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBIVAVer.ErrorImage = Nothing
        Me.PBIVAVer.Image = My.Resources.Resources.mais_12x12
        Me.PBIVAVer.Location = New System.Drawing.Point(229, 241)
        Me.PBIVAVer.Name = "PBIVAVer"
        Me.PBIVAVer.Size = New System.Drawing.Size(20, 21)
        Me.PBIVAVer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBIVAVer.TabIndex = 199
        Me.PBIVAVer.TabStop = False
        Me.PBIVAVer.Visible = False
        '
        'PBFamVer
        '
        Me.PBFamVer.BackColor = System.Drawing.Color.White
        Me.PBFamVer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBFamVer.ErrorImage = Nothing
        Me.PBFamVer.Image = My.Resources.Resources.mais_12x12
        Me.PBFamVer.Location = New System.Drawing.Point(19, 241)
        Me.PBFamVer.Name = "PBFamVer"
        Me.PBFamVer.Size = New System.Drawing.Size(20, 21)
        Me.PBFamVer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBFamVer.TabIndex = 198
        Me.PBFamVer.TabStop = False
        Me.PBFamVer.Visible = False
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel13.Location = New System.Drawing.Point(482, 0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(15, 418)
        Me.Panel13.TabIndex = 197
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.ChkEnviar)
        Me.Panel4.Controls.Add(Me.ChkEnviarPreco)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(0, 418)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(497, 24)
        Me.Panel4.TabIndex = 196
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 15)
        Me.Label1.TabIndex = 1
        '
        'ChkEnviar
        '
        Me.ChkEnviar.AutoSize = True
        Me.ChkEnviar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkEnviar.Location = New System.Drawing.Point(407, 3)
        Me.ChkEnviar.Name = "ChkEnviar"
        Me.ChkEnviar.Size = New System.Drawing.Size(66, 19)
        Me.ChkEnviar.TabIndex = 195
        Me.ChkEnviar.Text = "Enviar"
        Me.ChkEnviar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkEnviar.UseVisualStyleBackColor = True
        Me.ChkEnviar.Visible = False
        '
        'ChkEnviarPreco
        '
        Me.ChkEnviarPreco.AutoSize = True
        Me.ChkEnviarPreco.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkEnviarPreco.Location = New System.Drawing.Point(288, 3)
        Me.ChkEnviarPreco.Name = "ChkEnviarPreco"
        Me.ChkEnviarPreco.Size = New System.Drawing.Size(107, 19)
        Me.ChkEnviarPreco.TabIndex = 194
        Me.ChkEnviarPreco.Text = "Enviar Preço"
        Me.ChkEnviarPreco.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkEnviarPreco.UseVisualStyleBackColor = True
        Me.ChkEnviarPreco.Visible = False
        '
        'TxtPreco4
        '
        Me.TxtPreco4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtPreco4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtPreco4.Font = New System.Drawing.Font("Segoe UI Black", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPreco4.ForeColor = System.Drawing.Color.Black
        Me.TxtPreco4.Location = New System.Drawing.Point(321, 367)
        Me.TxtPreco4.MaxLength = 11
        Me.TxtPreco4.Name = "TxtPreco4"
        Me.TxtPreco4.Size = New System.Drawing.Size(70, 17)
        Me.TxtPreco4.TabIndex = 110
        Me.TxtPreco4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtPreco3
        '
        Me.TxtPreco3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtPreco3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtPreco3.Font = New System.Drawing.Font("Segoe UI Black", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPreco3.ForeColor = System.Drawing.Color.Black
        Me.TxtPreco3.Location = New System.Drawing.Point(219, 367)
        Me.TxtPreco3.MaxLength = 11
        Me.TxtPreco3.Name = "TxtPreco3"
        Me.TxtPreco3.Size = New System.Drawing.Size(70, 17)
        Me.TxtPreco3.TabIndex = 109
        Me.TxtPreco3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtPreco2
        '
        Me.TxtPreco2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtPreco2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtPreco2.Font = New System.Drawing.Font("Segoe UI Black", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPreco2.ForeColor = System.Drawing.Color.Black
        Me.TxtPreco2.Location = New System.Drawing.Point(116, 367)
        Me.TxtPreco2.MaxLength = 11
        Me.TxtPreco2.Name = "TxtPreco2"
        Me.TxtPreco2.Size = New System.Drawing.Size(70, 17)
        Me.TxtPreco2.TabIndex = 108
        Me.TxtPreco2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtPreco1
        '
        Me.TxtPreco1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtPreco1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtPreco1.Font = New System.Drawing.Font("Segoe UI Black", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPreco1.ForeColor = System.Drawing.Color.Black
        Me.TxtPreco1.Location = New System.Drawing.Point(21, 367)
        Me.TxtPreco1.MaxLength = 8
        Me.TxtPreco1.Name = "TxtPreco1"
        Me.TxtPreco1.Size = New System.Drawing.Size(70, 17)
        Me.TxtPreco1.TabIndex = 107
        Me.TxtPreco1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblPreco4
        '
        Me.LblPreco4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPreco4.Location = New System.Drawing.Point(313, 340)
        Me.LblPreco4.Name = "LblPreco4"
        Me.LblPreco4.Size = New System.Drawing.Size(67, 15)
        Me.LblPreco4.TabIndex = 189
        Me.LblPreco4.Text = "Preço 4"
        '
        'LblPreco3
        '
        Me.LblPreco3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPreco3.Location = New System.Drawing.Point(210, 340)
        Me.LblPreco3.Name = "LblPreco3"
        Me.LblPreco3.Size = New System.Drawing.Size(67, 15)
        Me.LblPreco3.TabIndex = 188
        Me.LblPreco3.Text = "Preço 3"
        '
        'LblPreco2
        '
        Me.LblPreco2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPreco2.Location = New System.Drawing.Point(110, 340)
        Me.LblPreco2.Name = "LblPreco2"
        Me.LblPreco2.Size = New System.Drawing.Size(67, 15)
        Me.LblPreco2.TabIndex = 187
        Me.LblPreco2.Text = "Preço 2"
        '
        'LblPreco1
        '
        Me.LblPreco1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPreco1.Location = New System.Drawing.Point(15, 340)
        Me.LblPreco1.Name = "LblPreco1"
        Me.LblPreco1.Size = New System.Drawing.Size(67, 15)
        Me.LblPreco1.TabIndex = 186
        Me.LblPreco1.Text = "Preço 1"
        '
        'TxtCDecimais
        '
        Me.TxtCDecimais.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtCDecimais.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtCDecimais.Enabled = False
        Me.TxtCDecimais.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCDecimais.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtCDecimais.Location = New System.Drawing.Point(230, 299)
        Me.TxtCDecimais.Name = "TxtCDecimais"
        Me.TxtCDecimais.Size = New System.Drawing.Size(79, 16)
        Me.TxtCDecimais.TabIndex = 185
        Me.TxtCDecimais.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtCDecimais.Visible = False
        '
        'LblCDecimais
        '
        Me.LblCDecimais.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCDecimais.Location = New System.Drawing.Point(225, 276)
        Me.LblCDecimais.Name = "LblCDecimais"
        Me.LblCDecimais.Size = New System.Drawing.Size(98, 13)
        Me.LblCDecimais.TabIndex = 184
        Me.LblCDecimais.Text = "Casas Decimais"
        Me.LblCDecimais.Visible = False
        '
        'TxtDescUnidades
        '
        Me.TxtDescUnidades.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtDescUnidades.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtDescUnidades.Enabled = False
        Me.TxtDescUnidades.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDescUnidades.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtDescUnidades.Location = New System.Drawing.Point(46, 299)
        Me.TxtDescUnidades.Name = "TxtDescUnidades"
        Me.TxtDescUnidades.Size = New System.Drawing.Size(143, 16)
        Me.TxtDescUnidades.TabIndex = 182
        '
        'TxtUnidades
        '
        Me.TxtUnidades.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtUnidades.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtUnidades.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtUnidades.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtUnidades.Location = New System.Drawing.Point(155, 321)
        Me.TxtUnidades.MaxLength = 4
        Me.TxtUnidades.Name = "TxtUnidades"
        Me.TxtUnidades.Size = New System.Drawing.Size(41, 16)
        Me.TxtUnidades.TabIndex = 106
        Me.TxtUnidades.Visible = False
        '
        'PBUnidadesGrey
        '
        Me.PBUnidadesGrey.BackColor = System.Drawing.Color.Silver
        Me.PBUnidadesGrey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBUnidadesGrey.ErrorImage = Nothing
        Me.PBUnidadesGrey.Image = My.Resources.Resources.mais_12x12_Branco
        Me.PBUnidadesGrey.Location = New System.Drawing.Point(19, 297)
        Me.PBUnidadesGrey.Name = "PBUnidadesGrey"
        Me.PBUnidadesGrey.Size = New System.Drawing.Size(20, 21)
        Me.PBUnidadesGrey.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBUnidadesGrey.TabIndex = 180
        Me.PBUnidadesGrey.TabStop = False
        '
        'LblIVA
        '
        Me.LblIVA.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIVA.Location = New System.Drawing.Point(228, 220)
        Me.LblIVA.Name = "LblIVA"
        Me.LblIVA.Size = New System.Drawing.Size(67, 15)
        Me.LblIVA.TabIndex = 178
        Me.LblIVA.Text = "IVA"
        '
        'TxtDescIva
        '
        Me.TxtDescIva.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtDescIva.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtDescIva.Enabled = False
        Me.TxtDescIva.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDescIva.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtDescIva.Location = New System.Drawing.Point(256, 244)
        Me.TxtDescIva.Name = "TxtDescIva"
        Me.TxtDescIva.Size = New System.Drawing.Size(138, 16)
        Me.TxtDescIva.TabIndex = 177
        '
        'TxtIva
        '
        Me.TxtIva.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtIva.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtIva.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIva.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtIva.Location = New System.Drawing.Point(367, 267)
        Me.TxtIva.MaxLength = 5
        Me.TxtIva.Name = "TxtIva"
        Me.TxtIva.Size = New System.Drawing.Size(39, 16)
        Me.TxtIva.TabIndex = 105
        Me.TxtIva.Visible = False
        '
        'PBIVAGrey
        '
        Me.PBIVAGrey.BackColor = System.Drawing.Color.Silver
        Me.PBIVAGrey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBIVAGrey.ErrorImage = Nothing
        Me.PBIVAGrey.Image = My.Resources.Resources.mais_12x12_Branco
        Me.PBIVAGrey.Location = New System.Drawing.Point(229, 241)
        Me.PBIVAGrey.Name = "PBIVAGrey"
        Me.PBIVAGrey.Size = New System.Drawing.Size(20, 21)
        Me.PBIVAGrey.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBIVAGrey.TabIndex = 175
        Me.PBIVAGrey.TabStop = False
        '
        'TxtDescFamilia
        '
        Me.TxtDescFamilia.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtDescFamilia.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtDescFamilia.Enabled = False
        Me.TxtDescFamilia.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDescFamilia.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtDescFamilia.Location = New System.Drawing.Point(46, 244)
        Me.TxtDescFamilia.Name = "TxtDescFamilia"
        Me.TxtDescFamilia.Size = New System.Drawing.Size(144, 16)
        Me.TxtDescFamilia.TabIndex = 174
        '
        'PBFamGrey
        '
        Me.PBFamGrey.BackColor = System.Drawing.Color.Silver
        Me.PBFamGrey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBFamGrey.ErrorImage = Nothing
        Me.PBFamGrey.Image = My.Resources.Resources.mais_12x12_Branco
        Me.PBFamGrey.Location = New System.Drawing.Point(19, 241)
        Me.PBFamGrey.Name = "PBFamGrey"
        Me.PBFamGrey.Size = New System.Drawing.Size(20, 21)
        Me.PBFamGrey.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBFamGrey.TabIndex = 173
        Me.PBFamGrey.TabStop = False
        '
        'LblCodBarras
        '
        Me.LblCodBarras.AutoSize = True
        Me.LblCodBarras.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodBarras.Location = New System.Drawing.Point(209, 42)
        Me.LblCodBarras.Name = "LblCodBarras"
        Me.LblCodBarras.Size = New System.Drawing.Size(72, 15)
        Me.LblCodBarras.TabIndex = 108
        Me.LblCodBarras.Text = "Código EAN"
        '
        'TxtCodEAN
        '
        Me.TxtCodEAN.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtCodEAN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtCodEAN.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodEAN.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtCodEAN.Location = New System.Drawing.Point(211, 68)
        Me.TxtCodEAN.MaxLength = 14
        Me.TxtCodEAN.Name = "TxtCodEAN"
        Me.TxtCodEAN.Size = New System.Drawing.Size(185, 16)
        Me.TxtCodEAN.TabIndex = 101
        '
        'TxtCodigo
        '
        Me.TxtCodigo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtCodigo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtCodigo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodigo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtCodigo.Location = New System.Drawing.Point(19, 68)
        Me.TxtCodigo.MaxLength = 14
        Me.TxtCodigo.Name = "TxtCodigo"
        Me.TxtCodigo.Size = New System.Drawing.Size(168, 16)
        Me.TxtCodigo.TabIndex = 100
        '
        'TxtFam
        '
        Me.TxtFam.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtFam.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtFam.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFam.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtFam.Location = New System.Drawing.Point(164, 270)
        Me.TxtFam.MaxLength = 6
        Me.TxtFam.Name = "TxtFam"
        Me.TxtFam.Size = New System.Drawing.Size(45, 16)
        Me.TxtFam.TabIndex = 104
        Me.TxtFam.Visible = False
        '
        'LblFam
        '
        Me.LblFam.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFam.Location = New System.Drawing.Point(15, 220)
        Me.LblFam.Name = "LblFam"
        Me.LblFam.Size = New System.Drawing.Size(67, 15)
        Me.LblFam.TabIndex = 103
        Me.LblFam.Text = "Família"
        '
        'TxtDescricao2
        '
        Me.TxtDescricao2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtDescricao2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtDescricao2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDescricao2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtDescricao2.Location = New System.Drawing.Point(20, 192)
        Me.TxtDescricao2.MaxLength = 40
        Me.TxtDescricao2.Name = "TxtDescricao2"
        Me.TxtDescricao2.Size = New System.Drawing.Size(379, 16)
        Me.TxtDescricao2.TabIndex = 103
        '
        'TxtDescricao
        '
        Me.TxtDescricao.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtDescricao.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtDescricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDescricao.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtDescricao.Location = New System.Drawing.Point(21, 130)
        Me.TxtDescricao.MaxLength = 40
        Me.TxtDescricao.Name = "TxtDescricao"
        Me.TxtDescricao.Size = New System.Drawing.Size(378, 16)
        Me.TxtDescricao.TabIndex = 102
        '
        'LblDescricao2
        '
        Me.LblDescricao2.AutoSize = True
        Me.LblDescricao2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescricao2.Location = New System.Drawing.Point(11, 167)
        Me.LblDescricao2.Name = "LblDescricao2"
        Me.LblDescricao2.Size = New System.Drawing.Size(49, 15)
        Me.LblDescricao2.TabIndex = 7
        Me.LblDescricao2.Text = "Nome 2"
        '
        'LblDescricao
        '
        Me.LblDescricao.AutoSize = True
        Me.LblDescricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescricao.Location = New System.Drawing.Point(10, 105)
        Me.LblDescricao.Name = "LblDescricao"
        Me.LblDescricao.Size = New System.Drawing.Size(40, 15)
        Me.LblDescricao.TabIndex = 6
        Me.LblDescricao.Text = "Nome"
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
        'LblIndicaCampos
        '
        Me.LblIndicaCampos.AutoSize = True
        Me.LblIndicaCampos.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIndicaCampos.Location = New System.Drawing.Point(7, 12)
        Me.LblIndicaCampos.Name = "LblIndicaCampos"
        Me.LblIndicaCampos.Size = New System.Drawing.Size(353, 17)
        Me.LblIndicaCampos.TabIndex = 3
        Me.LblIndicaCampos.Text = "Preencha os campos que se seguem para editar o artigo"
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSVerIvas, Me.RSVerUn, Me.RSVerFam, Me.RSCodEan2, Me.RSPreco4_2, Me.RSPreco3_2, Me.RSPreco2_2, Me.RSPreco1_2, Me.RSUnidades2, Me.RSIva2, Me.RSFam2, Me.RSCodigo2, Me.RSDescricao2, Me.RSDescricao2_2, Me.RSPreco4, Me.RSPreco3, Me.RSPreco2, Me.RSPreco1, Me.RectangleShape13, Me.RSUnidadades, Me.RSIva, Me.RSCodEan, Me.RSFam, Me.RSDescricao2_1, Me.RSDescricao, Me.RSCodigo})
        Me.ShapeContainer3.Size = New System.Drawing.Size(497, 442)
        Me.ShapeContainer3.TabIndex = 4
        Me.ShapeContainer3.TabStop = False
        '
        'RSVerIvas
        '
        Me.RSVerIvas.BackColor = System.Drawing.Color.White
        Me.RSVerIvas.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSVerIvas.BorderColor = System.Drawing.Color.Silver
        Me.RSVerIvas.CornerRadius = 1
        Me.RSVerIvas.Location = New System.Drawing.Point(225, 238)
        Me.RSVerIvas.Name = "RSVerIvas"
        Me.RSVerIvas.Size = New System.Drawing.Size(26, 27)
        '
        'RSVerUn
        '
        Me.RSVerUn.BackColor = System.Drawing.Color.White
        Me.RSVerUn.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSVerUn.BorderColor = System.Drawing.Color.Silver
        Me.RSVerUn.CornerRadius = 1
        Me.RSVerUn.Location = New System.Drawing.Point(15, 293)
        Me.RSVerUn.Name = "RSVerUn"
        Me.RSVerUn.Size = New System.Drawing.Size(26, 27)
        '
        'RSVerFam
        '
        Me.RSVerFam.BackColor = System.Drawing.Color.White
        Me.RSVerFam.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSVerFam.BorderColor = System.Drawing.Color.Silver
        Me.RSVerFam.CornerRadius = 1
        Me.RSVerFam.Location = New System.Drawing.Point(15, 238)
        Me.RSVerFam.Name = "RSVerFam"
        Me.RSVerFam.Size = New System.Drawing.Size(26, 27)
        '
        'RSCodEan2
        '
        Me.RSCodEan2.BackColor = System.Drawing.Color.White
        Me.RSCodEan2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSCodEan2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSCodEan2.CornerRadius = 5
        Me.RSCodEan2.Location = New System.Drawing.Point(205, 59)
        Me.RSCodEan2.Name = "RSCodEan2"
        Me.RSCodEan2.Size = New System.Drawing.Size(196, 31)
        Me.RSCodEan2.Visible = False
        '
        'RSPreco4_2
        '
        Me.RSPreco4_2.BackColor = System.Drawing.Color.White
        Me.RSPreco4_2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSPreco4_2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSPreco4_2.CornerRadius = 5
        Me.RSPreco4_2.Location = New System.Drawing.Point(314, 358)
        Me.RSPreco4_2.Name = "RSPreco4_2"
        Me.RSPreco4_2.Size = New System.Drawing.Size(81, 31)
        Me.RSPreco4_2.Visible = False
        '
        'RSPreco3_2
        '
        Me.RSPreco3_2.BackColor = System.Drawing.Color.White
        Me.RSPreco3_2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSPreco3_2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSPreco3_2.CornerRadius = 5
        Me.RSPreco3_2.Location = New System.Drawing.Point(213, 358)
        Me.RSPreco3_2.Name = "RSPreco3_2"
        Me.RSPreco3_2.Size = New System.Drawing.Size(81, 31)
        Me.RSPreco3_2.Visible = False
        '
        'RSPreco2_2
        '
        Me.RSPreco2_2.BackColor = System.Drawing.Color.White
        Me.RSPreco2_2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSPreco2_2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSPreco2_2.CornerRadius = 5
        Me.RSPreco2_2.Location = New System.Drawing.Point(110, 358)
        Me.RSPreco2_2.Name = "RSPreco2_2"
        Me.RSPreco2_2.Size = New System.Drawing.Size(81, 31)
        Me.RSPreco2_2.Visible = False
        '
        'RSPreco1_2
        '
        Me.RSPreco1_2.BackColor = System.Drawing.Color.White
        Me.RSPreco1_2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSPreco1_2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSPreco1_2.CornerRadius = 5
        Me.RSPreco1_2.Location = New System.Drawing.Point(16, 358)
        Me.RSPreco1_2.Name = "RSPreco1_2"
        Me.RSPreco1_2.Size = New System.Drawing.Size(81, 31)
        Me.RSPreco1_2.Visible = False
        '
        'RSUnidades2
        '
        Me.RSUnidades2.BackColor = System.Drawing.Color.White
        Me.RSUnidades2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSUnidades2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSUnidades2.CornerRadius = 5
        Me.RSUnidades2.Location = New System.Drawing.Point(38, 293)
        Me.RSUnidades2.Name = "RSUnidades2"
        Me.RSUnidades2.Size = New System.Drawing.Size(157, 27)
        Me.RSUnidades2.Visible = False
        '
        'RSIva2
        '
        Me.RSIva2.BackColor = System.Drawing.Color.White
        Me.RSIva2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSIva2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSIva2.CornerRadius = 5
        Me.RSIva2.Location = New System.Drawing.Point(246, 238)
        Me.RSIva2.Name = "RSIva2"
        Me.RSIva2.Size = New System.Drawing.Size(157, 27)
        Me.RSIva2.Visible = False
        '
        'RSFam2
        '
        Me.RSFam2.BackColor = System.Drawing.Color.White
        Me.RSFam2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSFam2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSFam2.CornerRadius = 5
        Me.RSFam2.Location = New System.Drawing.Point(38, 238)
        Me.RSFam2.Name = "RSFam2"
        Me.RSFam2.Size = New System.Drawing.Size(157, 27)
        Me.RSFam2.Visible = False
        '
        'RSCodigo2
        '
        Me.RSCodigo2.BackColor = System.Drawing.Color.White
        Me.RSCodigo2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSCodigo2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSCodigo2.CornerRadius = 5
        Me.RSCodigo2.Location = New System.Drawing.Point(12, 59)
        Me.RSCodigo2.Name = "RSCodigo2"
        Me.RSCodigo2.Size = New System.Drawing.Size(183, 31)
        Me.RSCodigo2.Visible = False
        '
        'RSDescricao2
        '
        Me.RSDescricao2.BackColor = System.Drawing.Color.White
        Me.RSDescricao2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSDescricao2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSDescricao2.CornerRadius = 5
        Me.RSDescricao2.Location = New System.Drawing.Point(12, 121)
        Me.RSDescricao2.Name = "RSDescricao2"
        Me.RSDescricao2.Size = New System.Drawing.Size(391, 31)
        Me.RSDescricao2.Visible = False
        '
        'RSDescricao2_2
        '
        Me.RSDescricao2_2.BackColor = System.Drawing.Color.White
        Me.RSDescricao2_2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSDescricao2_2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSDescricao2_2.CornerRadius = 5
        Me.RSDescricao2_2.Location = New System.Drawing.Point(11, 184)
        Me.RSDescricao2_2.Name = "RSDescricao2_2"
        Me.RSDescricao2_2.Size = New System.Drawing.Size(392, 31)
        Me.RSDescricao2_2.Visible = False
        '
        'RSPreco4
        '
        Me.RSPreco4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSPreco4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSPreco4.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSPreco4.CornerRadius = 5
        Me.RSPreco4.Location = New System.Drawing.Point(316, 359)
        Me.RSPreco4.Name = "RSPreco4"
        Me.RSPreco4.Size = New System.Drawing.Size(80, 32)
        '
        'RSPreco3
        '
        Me.RSPreco3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSPreco3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSPreco3.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSPreco3.CornerRadius = 5
        Me.RSPreco3.Location = New System.Drawing.Point(213, 359)
        Me.RSPreco3.Name = "RSPreco3"
        Me.RSPreco3.Size = New System.Drawing.Size(82, 32)
        '
        'RSPreco2
        '
        Me.RSPreco2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSPreco2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSPreco2.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSPreco2.CornerRadius = 5
        Me.RSPreco2.Location = New System.Drawing.Point(110, 358)
        Me.RSPreco2.Name = "RSPreco2"
        Me.RSPreco2.Size = New System.Drawing.Size(82, 32)
        '
        'RSPreco1
        '
        Me.RSPreco1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSPreco1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSPreco1.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSPreco1.CornerRadius = 5
        Me.RSPreco1.Location = New System.Drawing.Point(16, 358)
        Me.RSPreco1.Name = "RSPreco1"
        Me.RSPreco1.Size = New System.Drawing.Size(83, 32)
        '
        'RectangleShape13
        '
        Me.RectangleShape13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RectangleShape13.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape13.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RectangleShape13.CornerRadius = 5
        Me.RectangleShape13.Location = New System.Drawing.Point(223, 293)
        Me.RectangleShape13.Name = "RectangleShape13"
        Me.RectangleShape13.Size = New System.Drawing.Size(93, 27)
        Me.RectangleShape13.Visible = False
        '
        'RSUnidadades
        '
        Me.RSUnidadades.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSUnidadades.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSUnidadades.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSUnidadades.CornerRadius = 5
        Me.RSUnidadades.Location = New System.Drawing.Point(38, 293)
        Me.RSUnidadades.Name = "RSUnidadades"
        Me.RSUnidadades.Size = New System.Drawing.Size(157, 27)
        '
        'RSIva
        '
        Me.RSIva.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSIva.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSIva.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSIva.CornerRadius = 5
        Me.RSIva.Location = New System.Drawing.Point(246, 238)
        Me.RSIva.Name = "RSIva"
        Me.RSIva.Size = New System.Drawing.Size(157, 27)
        '
        'RSCodEan
        '
        Me.RSCodEan.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSCodEan.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSCodEan.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSCodEan.CornerRadius = 5
        Me.RSCodEan.Location = New System.Drawing.Point(207, 59)
        Me.RSCodEan.Name = "RSCodEan"
        Me.RSCodEan.Size = New System.Drawing.Size(196, 31)
        '
        'RSFam
        '
        Me.RSFam.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSFam.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSFam.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSFam.CornerRadius = 5
        Me.RSFam.Location = New System.Drawing.Point(38, 238)
        Me.RSFam.Name = "RSFam"
        Me.RSFam.Size = New System.Drawing.Size(157, 27)
        '
        'RSDescricao2_1
        '
        Me.RSDescricao2_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSDescricao2_1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSDescricao2_1.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSDescricao2_1.CornerRadius = 5
        Me.RSDescricao2_1.Location = New System.Drawing.Point(12, 185)
        Me.RSDescricao2_1.Name = "RSDescricao2_1"
        Me.RSDescricao2_1.Size = New System.Drawing.Size(392, 31)
        '
        'RSDescricao
        '
        Me.RSDescricao.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSDescricao.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSDescricao.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSDescricao.CornerRadius = 5
        Me.RSDescricao.Location = New System.Drawing.Point(12, 122)
        Me.RSDescricao.Name = "RSDescricao"
        Me.RSDescricao.Size = New System.Drawing.Size(393, 31)
        '
        'RSCodigo
        '
        Me.RSCodigo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSCodigo.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSCodigo.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSCodigo.CornerRadius = 5
        Me.RSCodigo.Location = New System.Drawing.Point(14, 60)
        Me.RSCodigo.Name = "RSCodigo"
        Me.RSCodigo.Size = New System.Drawing.Size(180, 31)
        '
        'PnlSuperiorArtigo
        '
        Me.PnlSuperiorArtigo.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.PnlSuperiorArtigo.Controls.Add(Me.PBCancela)
        Me.PnlSuperiorArtigo.Controls.Add(Me.PBGrava)
        Me.PnlSuperiorArtigo.Controls.Add(Me.LblGravar)
        Me.PnlSuperiorArtigo.Controls.Add(Me.LblCancela)
        Me.PnlSuperiorArtigo.Controls.Add(Me.Panel14)
        Me.PnlSuperiorArtigo.Controls.Add(Me.LblArtigoEsq)
        Me.PnlSuperiorArtigo.Controls.Add(Me.ShapeContainer1)
        Me.PnlSuperiorArtigo.Controls.Add(Me.PBAllEmpresas)
        Me.PnlSuperiorArtigo.Controls.Add(Me.PictureBox1)
        Me.PnlSuperiorArtigo.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperiorArtigo.Location = New System.Drawing.Point(0, 0)
        Me.PnlSuperiorArtigo.Name = "PnlSuperiorArtigo"
        Me.PnlSuperiorArtigo.Size = New System.Drawing.Size(497, 59)
        Me.PnlSuperiorArtigo.TabIndex = 162
        '
        'PBCancela
        '
        Me.PBCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBCancela.BackColor = System.Drawing.Color.White
        Me.PBCancela.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBCancela.ErrorImage = Nothing
        Me.PBCancela.Image = My.Resources.Resources.cancelar_12x12
        Me.PBCancela.Location = New System.Drawing.Point(263, 18)
        Me.PBCancela.Name = "PBCancela"
        Me.PBCancela.Size = New System.Drawing.Size(20, 20)
        Me.PBCancela.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBCancela.TabIndex = 199
        Me.PBCancela.TabStop = False
        Me.PBCancela.Visible = False
        '
        'PBGrava
        '
        Me.PBGrava.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBGrava.BackColor = System.Drawing.Color.White
        Me.PBGrava.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBGrava.ErrorImage = Nothing
        Me.PBGrava.Image = My.Resources.Resources.gravar_16x16
        Me.PBGrava.Location = New System.Drawing.Point(374, 18)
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
        Me.LblGravar.Location = New System.Drawing.Point(397, 18)
        Me.LblGravar.Name = "LblGravar"
        Me.LblGravar.Size = New System.Drawing.Size(71, 19)
        Me.LblGravar.TabIndex = 165
        Me.LblGravar.Text = "GRAVAR"
        Me.LblGravar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblGravar.Visible = False
        '
        'LblCancela
        '
        Me.LblCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblCancela.BackColor = System.Drawing.Color.White
        Me.LblCancela.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblCancela.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCancela.ForeColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.LblCancela.Location = New System.Drawing.Point(287, 18)
        Me.LblCancela.Name = "LblCancela"
        Me.LblCancela.Size = New System.Drawing.Size(70, 19)
        Me.LblCancela.TabIndex = 167
        Me.LblCancela.Text = "CANCELAR"
        Me.LblCancela.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblCancela.Visible = False
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel14.Location = New System.Drawing.Point(482, 0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(15, 59)
        Me.Panel14.TabIndex = 198
        '
        'LblArtigoEsq
        '
        Me.LblArtigoEsq.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.LblArtigoEsq.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblArtigoEsq.ForeColor = System.Drawing.Color.White
        Me.LblArtigoEsq.Location = New System.Drawing.Point(6, 15)
        Me.LblArtigoEsq.Name = "LblArtigoEsq"
        Me.LblArtigoEsq.Size = New System.Drawing.Size(140, 29)
        Me.LblArtigoEsq.TabIndex = 100
        Me.LblArtigoEsq.Text = "Novo Artigo"
        Me.LblArtigoEsq.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSCancelar, Me.RSGravar})
        Me.ShapeContainer1.Size = New System.Drawing.Size(497, 59)
        Me.ShapeContainer1.TabIndex = 101
        Me.ShapeContainer1.TabStop = False
        '
        'RSCancelar
        '
        Me.RSCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSCancelar.BackColor = System.Drawing.Color.White
        Me.RSCancelar.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSCancelar.BorderColor = System.Drawing.Color.White
        Me.RSCancelar.CornerRadius = 5
        Me.RSCancelar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RSCancelar.Location = New System.Drawing.Point(258, 9)
        Me.RSCancelar.Name = "RSCancelar"
        Me.RSCancelar.Size = New System.Drawing.Size(103, 37)
        Me.RSCancelar.Visible = False
        '
        'RSGravar
        '
        Me.RSGravar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSGravar.BackColor = System.Drawing.Color.White
        Me.RSGravar.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSGravar.BorderColor = System.Drawing.Color.White
        Me.RSGravar.CornerRadius = 5
        Me.RSGravar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RSGravar.Location = New System.Drawing.Point(369, 9)
        Me.RSGravar.Name = "RSGravar"
        Me.RSGravar.Size = New System.Drawing.Size(103, 37)
        Me.RSGravar.Visible = False
        '
        'PBAllEmpresas
        '
        Me.PBAllEmpresas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBAllEmpresas.BackColor = System.Drawing.Color.White
        Me.PBAllEmpresas.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBAllEmpresas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBAllEmpresas.Location = New System.Drawing.Point(369, 9)
        Me.PBAllEmpresas.Name = "PBAllEmpresas"
        Me.PBAllEmpresas.Size = New System.Drawing.Size(103, 37)
        Me.PBAllEmpresas.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBAllEmpresas.TabIndex = 206
        Me.PBAllEmpresas.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Location = New System.Drawing.Point(258, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(103, 37)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 207
        Me.PictureBox1.TabStop = False
        '
        'PnlMsg
        '
        Me.PnlMsg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PnlMsg.BackColor = System.Drawing.Color.White
        Me.PnlMsg.Controls.Add(Me.BtnCancelar)
        Me.PnlMsg.Controls.Add(Me.lblMsg)
        Me.PnlMsg.Controls.Add(Me.lblSuperior)
        Me.PnlMsg.Controls.Add(Me.PBClose)
        Me.PnlMsg.Controls.Add(Me.BtnSim)
        Me.PnlMsg.Controls.Add(Me.PBNao)
        Me.PnlMsg.Controls.Add(Me.PBEliminar)
        Me.PnlMsg.Controls.Add(Me.ShapeContainer6)
        Me.PnlMsg.Location = New System.Drawing.Point(492, 201)
        Me.PnlMsg.Name = "PnlMsg"
        Me.PnlMsg.Size = New System.Drawing.Size(403, 188)
        Me.PnlMsg.TabIndex = 166
        Me.PnlMsg.Visible = False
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
        Me.BtnCancelar.Location = New System.Drawing.Point(23, 143)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.Size = New System.Drawing.Size(103, 30)
        Me.BtnCancelar.TabIndex = 204
        Me.BtnCancelar.Text = "      CANCELAR"
        Me.BtnCancelar.UseVisualStyleBackColor = False
        '
        'lblMsg
        '
        Me.lblMsg.BackColor = System.Drawing.Color.White
        Me.lblMsg.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.lblMsg.Location = New System.Drawing.Point(24, 42)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(338, 82)
        Me.lblMsg.TabIndex = 208
        Me.lblMsg.Text = "TEXTO CENTRO"
        Me.lblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSuperior
        '
        Me.lblSuperior.BackColor = System.Drawing.Color.White
        Me.lblSuperior.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSuperior.ForeColor = System.Drawing.Color.Black
        Me.lblSuperior.Location = New System.Drawing.Point(20, 5)
        Me.lblSuperior.Name = "lblSuperior"
        Me.lblSuperior.Size = New System.Drawing.Size(322, 20)
        Me.lblSuperior.TabIndex = 207
        Me.lblSuperior.Text = "TEXTO SUPERIOR"
        Me.lblSuperior.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.BtnSim.Location = New System.Drawing.Point(284, 144)
        Me.BtnSim.Name = "BtnSim"
        Me.BtnSim.Size = New System.Drawing.Size(106, 30)
        Me.BtnSim.TabIndex = 205
        Me.BtnSim.Text = "      ELIMINAR"
        Me.BtnSim.UseVisualStyleBackColor = False
        '
        'PBNao
        '
        Me.PBNao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBNao.BackColor = System.Drawing.Color.White
        Me.PBNao.BackgroundImage = CType(resources.GetObject("PBNao.BackgroundImage"), System.Drawing.Image)
        Me.PBNao.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBNao.Location = New System.Drawing.Point(16, 139)
        Me.PBNao.Name = "PBNao"
        Me.PBNao.Size = New System.Drawing.Size(116, 41)
        Me.PBNao.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBNao.TabIndex = 203
        Me.PBNao.TabStop = False
        Me.PBNao.Visible = False
        '
        'PBEliminar
        '
        Me.PBEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBEliminar.BackColor = System.Drawing.Color.White
        Me.PBEliminar.BackgroundImage = CType(resources.GetObject("PBEliminar.BackgroundImage"), System.Drawing.Image)
        Me.PBEliminar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBEliminar.Location = New System.Drawing.Point(278, 139)
        Me.PBEliminar.Name = "PBEliminar"
        Me.PBEliminar.Size = New System.Drawing.Size(116, 41)
        Me.PBEliminar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEliminar.TabIndex = 202
        Me.PBEliminar.TabStop = False
        '
        'ShapeContainer6
        '
        Me.ShapeContainer6.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer6.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer6.Name = "ShapeContainer6"
        Me.ShapeContainer6.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape3, Me.RSBorderForm, Me.RectangleShape2})
        Me.ShapeContainer6.Size = New System.Drawing.Size(403, 188)
        Me.ShapeContainer6.TabIndex = 209
        Me.ShapeContainer6.TabStop = False
        '
        'RectangleShape3
        '
        Me.RectangleShape3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RectangleShape3.Location = New System.Drawing.Point(1, 30)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(400, 0)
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
        'RectangleShape2
        '
        Me.RectangleShape2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RectangleShape2.Location = New System.Drawing.Point(1, 30)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(397, 0)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.Color.White
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape1.CornerRadius = 5
        Me.RectangleShape1.Location = New System.Drawing.Point(9, 76)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(121, 28)
        Me.RectangleShape1.Visible = False
        '
        'RectangleShape6
        '
        Me.RectangleShape6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RectangleShape6.CornerRadius = 3
        Me.RectangleShape6.FillColor = System.Drawing.Color.White
        Me.RectangleShape6.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape6.Location = New System.Drawing.Point(-1, 0)
        Me.RectangleShape6.Name = "RectangleShape6"
        Me.RectangleShape6.Size = New System.Drawing.Size(140, 125)
        '
        'RectangleShape12
        '
        Me.RectangleShape12.BackColor = System.Drawing.Color.White
        Me.RectangleShape12.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape12.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape12.CornerRadius = 5
        Me.RectangleShape12.Location = New System.Drawing.Point(6, 74)
        Me.RectangleShape12.Name = "RectangleShape12"
        Me.RectangleShape12.Size = New System.Drawing.Size(121, 32)
        '
        'ShapeContainer7
        '
        Me.ShapeContainer7.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer7.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer7.Name = "ShapeContainer7"
        Me.ShapeContainer7.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape12, Me.RectangleShape6, Me.RectangleShape1})
        Me.ShapeContainer7.Size = New System.Drawing.Size(140, 126)
        Me.ShapeContainer7.TabIndex = 209
        Me.ShapeContainer7.TabStop = False
        '
        'LblTextoUN
        '
        Me.LblTextoUN.BackColor = System.Drawing.Color.White
        Me.LblTextoUN.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTextoUN.Location = New System.Drawing.Point(8, 25)
        Me.LblTextoUN.Name = "LblTextoUN"
        Me.LblTextoUN.Size = New System.Drawing.Size(129, 46)
        Me.LblTextoUN.TabIndex = 185
        Me.LblTextoUN.Text = "Selecione a unidade a aplicar ao Artigo"
        '
        'PBFecharUNEscolha
        '
        Me.PBFecharUNEscolha.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBFecharUNEscolha.BackColor = System.Drawing.Color.White
        Me.PBFecharUNEscolha.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBFecharUNEscolha.ErrorImage = Nothing
        Me.PBFecharUNEscolha.Image = CType(resources.GetObject("PBFecharUNEscolha.Image"), System.Drawing.Image)
        Me.PBFecharUNEscolha.Location = New System.Drawing.Point(117, 2)
        Me.PBFecharUNEscolha.Name = "PBFecharUNEscolha"
        Me.PBFecharUNEscolha.Size = New System.Drawing.Size(20, 20)
        Me.PBFecharUNEscolha.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBFecharUNEscolha.TabIndex = 207
        Me.PBFecharUNEscolha.TabStop = False
        '
        'CmbUnidades
        '
        Me.CmbUnidades.BackColor = System.Drawing.Color.White
        Me.CmbUnidades.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbUnidades.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbUnidades.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbUnidades.Location = New System.Drawing.Point(10, 79)
        Me.CmbUnidades.Name = "CmbUnidades"
        Me.CmbUnidades.Size = New System.Drawing.Size(114, 23)
        Me.CmbUnidades.TabIndex = 208
        Me.CmbUnidades.Tag = ""
        '
        'PBMostrarUnidades
        '
        Me.PBMostrarUnidades.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMostrarUnidades.Image = CType(resources.GetObject("PBMostrarUnidades.Image"), System.Drawing.Image)
        Me.PBMostrarUnidades.Location = New System.Drawing.Point(102, 80)
        Me.PBMostrarUnidades.Name = "PBMostrarUnidades"
        Me.PBMostrarUnidades.Size = New System.Drawing.Size(22, 22)
        Me.PBMostrarUnidades.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMostrarUnidades.TabIndex = 210
        Me.PBMostrarUnidades.TabStop = False
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Panel18.Location = New System.Drawing.Point(0, -2)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(2, 131)
        Me.Panel18.TabIndex = 212
        '
        'PnlUnidadesEscolha
        '
        Me.PnlUnidadesEscolha.Controls.Add(Me.LblUnDesc)
        Me.PnlUnidadesEscolha.Controls.Add(Me.PBMostrarUnidades)
        Me.PnlUnidadesEscolha.Controls.Add(Me.Panel18)
        Me.PnlUnidadesEscolha.Controls.Add(Me.CmbUnidades)
        Me.PnlUnidadesEscolha.Controls.Add(Me.PBFecharUNEscolha)
        Me.PnlUnidadesEscolha.Controls.Add(Me.LblTextoUN)
        Me.PnlUnidadesEscolha.Controls.Add(Me.ShapeContainer7)
        Me.PnlUnidadesEscolha.Location = New System.Drawing.Point(718, 268)
        Me.PnlUnidadesEscolha.Name = "PnlUnidadesEscolha"
        Me.PnlUnidadesEscolha.Size = New System.Drawing.Size(140, 126)
        Me.PnlUnidadesEscolha.TabIndex = 208
        Me.PnlUnidadesEscolha.Visible = False
        '
        'LblUnDesc
        '
        Me.LblUnDesc.BackColor = System.Drawing.Color.White
        Me.LblUnDesc.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUnDesc.Location = New System.Drawing.Point(8, 5)
        Me.LblUnDesc.Name = "LblUnDesc"
        Me.LblUnDesc.Size = New System.Drawing.Size(67, 15)
        Me.LblUnDesc.TabIndex = 184
        Me.LblUnDesc.Text = "Unidades"
        '
        'Codigo
        '
        Me.Codigo.DataPropertyName = "Codigo"
        Me.Codigo.HeaderText = "Codigo"
        Me.Codigo.MaxInputLength = 999999999
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Width = 70
        '
        'Designacao
        '
        Me.Designacao.DataPropertyName = "Designacao"
        Me.Designacao.HeaderText = "Designacao"
        Me.Designacao.Name = "Designacao"
        Me.Designacao.Width = 200
        '
        'Enviar
        '
        Me.Enviar.DataPropertyName = "Enviar"
        Me.Enviar.HeaderText = "Detalhes"
        Me.Enviar.Image = CType(resources.GetObject("Enviar.Image"), System.Drawing.Image)
        Me.Enviar.Name = "Enviar"
        Me.Enviar.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Enviar.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Enviar.Width = 65
        '
        'Flg_Preco
        '
        Me.Flg_Preco.DataPropertyName = "Flg_Preco"
        Me.Flg_Preco.HeaderText = "Preço"
        Me.Flg_Preco.Image = CType(resources.GetObject("Flg_Preco.Image"), System.Drawing.Image)
        Me.Flg_Preco.Name = "Flg_Preco"
        Me.Flg_Preco.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Flg_Preco.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Flg_Preco.Width = 60
        '
        'Column2
        '
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        Me.Column2.Visible = False
        Me.Column2.Width = 5
        '
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Image = CType(resources.GetObject("Column1.Image"), System.Drawing.Image)
        Me.Column1.Name = "Column1"
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column1.Width = 30
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column3.HeaderText = "Column3"
        Me.Column3.Name = "Column3"
        '
        'FrmArtigosV2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1200, 600)
        Me.Controls.Add(Me.PnlUnidadesEscolha)
        Me.Controls.Add(Me.PnlMsg)
        Me.Controls.Add(Me.PnlDireito)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PnlEsqPrincipal)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.PnlSuperiorBlack)
        Me.Controls.Add(Me.PnlSuperior)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmArtigosV2"
        Me.Text = "CYRELIN"
        Me.PnlSuperior.ResumeLayout(False)
        Me.PnlSuperiorBlack.ResumeLayout(False)
        Me.PnlSuperiorBlack.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBReceber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEnviar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEsqPrincipal.ResumeLayout(False)
        CType(Me.DGVFamilias, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PBApagarPesquisa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        CType(Me.PBChkVer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        CType(Me.DGVArtigos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        CType(Me.PBEditadoImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.PBGravarBranco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBApagarPesqArt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        CType(Me.PBDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGravarVermelho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlDireito.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.PnlIVASEscolha.ResumeLayout(False)
        CType(Me.PBMostrarIvas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBFecharIVAEscolha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlFamiliasEscolha.ResumeLayout(False)
        Me.PnlFamiliasEscolha.PerformLayout()
        CType(Me.DGVFamiliasEscolha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel17.ResumeLayout(False)
        CType(Me.PBApagarPesquisaDet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBFecharFamEscolha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBUnidadesVer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBIVAVer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBFamVer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PBUnidadesGrey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBIVAGrey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBFamGrey, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlSuperiorArtigo.ResumeLayout(False)
        CType(Me.PBCancela, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGrava, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBAllEmpresas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlMsg.ResumeLayout(False)
        CType(Me.PBClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBNao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBFecharUNEscolha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMostrarUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlUnidadesEscolha.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
