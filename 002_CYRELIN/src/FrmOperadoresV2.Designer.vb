Partial Class FrmOperadoresV2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmOperadoresV2))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PnlSuperior = New System.Windows.Forms.Panel()
        Me.LblNome = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PnlSuperiorBlack = New System.Windows.Forms.Panel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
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
        Me.PnlEsqPrincipal = New System.Windows.Forms.Panel()
        Me.PnlEsquerdo = New System.Windows.Forms.Panel()
        Me.DGVOperadores = New System.Windows.Forms.DataGridView()
        Me.tretret = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodEmpresa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Numero = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CasasDecimais = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Enviar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.LblContador = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.LblNovo = New System.Windows.Forms.Label()
        Me.PBGravarBranco = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LBLCDescricao = New System.Windows.Forms.Label()
        Me.LblCCodigo = New System.Windows.Forms.Label()
        Me.PBDelete = New System.Windows.Forms.PictureBox()
        Me.PBApagarPesquisa = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TxtProcurarOperadores = New System.Windows.Forms.TextBox()
        Me.LblIndicacao = New System.Windows.Forms.Label()
        Me.LblTexto = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PBGravarVermelho = New System.Windows.Forms.PictureBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PnlSuperiorFamilia = New System.Windows.Forms.Panel()
        Me.PBCancela = New System.Windows.Forms.PictureBox()
        Me.LblCancela = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.LblGravar = New System.Windows.Forms.Label()
        Me.PBGrava = New System.Windows.Forms.PictureBox()
        Me.LblOperadoresEsq = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSCancelar = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSGravar = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PBAllEmpresas = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.PBMostrarRArtigos = New System.Windows.Forms.PictureBox()
        Me.CmbRArtigos = New System.Windows.Forms.ComboBox()
        Me.LblRemoverArtigos = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PBFecharConta = New System.Windows.Forms.PictureBox()
        Me.PBAlterarPrecoseArt = New System.Windows.Forms.PictureBox()
        Me.PBAdministrador = New System.Windows.Forms.PictureBox()
        Me.PBRegistarArtSemPreco = New System.Windows.Forms.PictureBox()
        Me.PBMoverArtigos = New System.Windows.Forms.PictureBox()
        Me.ChkFecharConta = New System.Windows.Forms.CheckBox()
        Me.ChkAlterarPrecoseArtigos = New System.Windows.Forms.CheckBox()
        Me.ChkMoverArtigos = New System.Windows.Forms.CheckBox()
        Me.ChkRegistarArtigosSemPreco = New System.Windows.Forms.CheckBox()
        Me.ChkAdministrador = New System.Windows.Forms.CheckBox()
        Me.TxtPassword = New CYRELIN.CaixaTexto()
        Me.LblPassword = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.TxtCodigo = New CYRELIN.CaixaTexto()
        Me.TxtDescricao = New CYRELIN.CaixaTexto()
        Me.LblDescricao = New System.Windows.Forms.Label()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.LblIndicaCampos = New System.Windows.Forms.Label()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSPassword = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSPassword2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSDescricao = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCodigo = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSDescricao2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCodigo2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlMsg = New System.Windows.Forms.Panel()
        Me.lblMsg = New System.Windows.Forms.Label()
        Me.lblSuperior = New System.Windows.Forms.Label()
        Me.PBClose = New System.Windows.Forms.PictureBox()
        Me.BtnSim = New System.Windows.Forms.Button()
        Me.BtnCancelar = New System.Windows.Forms.Button()
        Me.PBNao = New System.Windows.Forms.PictureBox()
        Me.PBEliminar = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSBorderForm = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlSuperior.SuspendLayout()
        Me.PnlSuperiorBlack.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBReceber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEnviar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEsqPrincipal.SuspendLayout()
        Me.PnlEsquerdo.SuspendLayout()
        CType(Me.DGVOperadores, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.PBGravarBranco, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PBDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBApagarPesquisa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGravarVermelho, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlSuperiorFamilia.SuspendLayout()
        CType(Me.PBCancela, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGrava, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBAllEmpresas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        CType(Me.PBMostrarRArtigos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PBFecharConta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBAlterarPrecoseArt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBAdministrador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRegistarArtSemPreco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMoverArtigos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlMsg.SuspendLayout()
        CType(Me.PBClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBNao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PnlSuperior.TabIndex = 96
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
        Me.LblNome.Text = "OPERADORES"
        Me.LblNome.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(0, 41)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(22, 501)
        Me.Panel3.TabIndex = 169
        '
        'PnlSuperiorBlack
        '
        Me.PnlSuperiorBlack.BackColor = System.Drawing.Color.White
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox4)
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox9)
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox8)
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
        Me.PnlSuperiorBlack.TabIndex = 168
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.ErrorImage = Nothing
        Me.PictureBox4.Image = My.Resources.Resources.voltar_1_16x16
        Me.PictureBox4.Location = New System.Drawing.Point(41, 18)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox4.TabIndex = 97
        Me.PictureBox4.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox9.BackColor = System.Drawing.Color.White
        Me.PictureBox9.ErrorImage = Nothing
        Me.PictureBox9.Image = My.Resources.Resources.enviar_16x16
        Me.PictureBox9.Location = New System.Drawing.Point(1091, 18)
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
        Me.PictureBox8.ErrorImage = Nothing
        Me.PictureBox8.Image = My.Resources.Resources.receber_16x16
        Me.PictureBox8.Location = New System.Drawing.Point(950, 18)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox8.TabIndex = 170
        Me.PictureBox8.TabStop = False
        '
        'LblReceber
        '
        Me.LblReceber.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblReceber.BackColor = System.Drawing.Color.White
        Me.LblReceber.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblReceber.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblReceber.ForeColor = System.Drawing.Color.Black
        Me.LblReceber.Location = New System.Drawing.Point(966, 18)
        Me.LblReceber.Name = "LblReceber"
        Me.LblReceber.Size = New System.Drawing.Size(79, 19)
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
        Me.LblEnviar.Location = New System.Drawing.Point(1107, 18)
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
        Me.PBReceber.Location = New System.Drawing.Point(935, 6)
        Me.PBReceber.Name = "PBReceber"
        Me.PBReceber.Size = New System.Drawing.Size(118, 44)
        Me.PBReceber.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBReceber.TabIndex = 167
        Me.PBReceber.TabStop = False
        '
        'PBEnviar
        '
        Me.PBEnviar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBEnviar.BackColor = System.Drawing.Color.White
        Me.PBEnviar.BackgroundImage = CType(resources.GetObject("PBEnviar.BackgroundImage"), System.Drawing.Image)
        Me.PBEnviar.Location = New System.Drawing.Point(1070, 6)
        Me.PBEnviar.Name = "PBEnviar"
        Me.PBEnviar.Size = New System.Drawing.Size(118, 44)
        Me.PBEnviar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEnviar.TabIndex = 166
        Me.PBEnviar.TabStop = False
        '
        'LblCancelar
        '
        Me.LblCancelar.BackColor = System.Drawing.Color.White
        Me.LblCancelar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblCancelar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCancelar.ForeColor = System.Drawing.Color.Black
        Me.LblCancelar.Location = New System.Drawing.Point(57, 17)
        Me.LblCancelar.Name = "LblCancelar"
        Me.LblCancelar.Size = New System.Drawing.Size(75, 19)
        Me.LblCancelar.TabIndex = 165
        Me.LblCancelar.Text = "VOLTAR"
        Me.LblCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PBCancelar
        '
        Me.PBCancelar.BackColor = System.Drawing.Color.White
        Me.PBCancelar.BackgroundImage = CType(resources.GetObject("PBCancelar.BackgroundImage"), System.Drawing.Image)
        Me.PBCancelar.Location = New System.Drawing.Point(22, 5)
        Me.PBCancelar.Name = "PBCancelar"
        Me.PBCancelar.Size = New System.Drawing.Size(118, 44)
        Me.PBCancelar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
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
        Me.ShapeContainer5.TabIndex = 172
        Me.ShapeContainer5.TabStop = False
        '
        'RSEnviarVer
        '
        Me.RSEnviarVer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSEnviarVer.BorderColor = System.Drawing.Color.White
        Me.RSEnviarVer.CornerRadius = 3
        Me.RSEnviarVer.Location = New System.Drawing.Point(1076, 12)
        Me.RSEnviarVer.Name = "RSEnviarVer"
        Me.RSEnviarVer.Size = New System.Drawing.Size(109, 31)
        Me.RSEnviarVer.Visible = False
        '
        'RSReceberVer
        '
        Me.RSReceberVer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSReceberVer.BorderColor = System.Drawing.Color.White
        Me.RSReceberVer.CornerRadius = 3
        Me.RSReceberVer.Location = New System.Drawing.Point(941, 12)
        Me.RSReceberVer.Name = "RSReceberVer"
        Me.RSReceberVer.Size = New System.Drawing.Size(109, 31)
        Me.RSReceberVer.Visible = False
        '
        'RSCancelarVer
        '
        Me.RSCancelarVer.BorderColor = System.Drawing.Color.White
        Me.RSCancelarVer.CornerRadius = 3
        Me.RSCancelarVer.Location = New System.Drawing.Point(29, 9)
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
        Me.PnlEsqPrincipal.Size = New System.Drawing.Size(600, 501)
        Me.PnlEsqPrincipal.TabIndex = 171
        '
        'PnlEsquerdo
        '
        Me.PnlEsquerdo.Controls.Add(Me.DGVOperadores)
        Me.PnlEsquerdo.Controls.Add(Me.Panel9)
        Me.PnlEsquerdo.Controls.Add(Me.Panel11)
        Me.PnlEsquerdo.Controls.Add(Me.Panel6)
        Me.PnlEsquerdo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlEsquerdo.Location = New System.Drawing.Point(0, 0)
        Me.PnlEsquerdo.Name = "PnlEsquerdo"
        Me.PnlEsquerdo.Size = New System.Drawing.Size(600, 501)
        Me.PnlEsquerdo.TabIndex = 159
        '
        'DGVOperadores
        '
        Me.DGVOperadores.AllowUserToAddRows = False
        Me.DGVOperadores.AllowUserToDeleteRows = False
        Me.DGVOperadores.AllowUserToResizeColumns = False
        Me.DGVOperadores.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.DGVOperadores.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGVOperadores.BackgroundColor = System.Drawing.Color.White
        Me.DGVOperadores.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVOperadores.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVOperadores.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGVOperadores.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVOperadores.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tretret, Me.CodEmpresa, Me.Numero, Me.Nome, Me.CasasDecimais, Me.Enviar, Me.Column1, Me.Column2})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVOperadores.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGVOperadores.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVOperadores.GridColor = System.Drawing.Color.White
        Me.DGVOperadores.Location = New System.Drawing.Point(22, 87)
        Me.DGVOperadores.Name = "DGVOperadores"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVOperadores.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DGVOperadores.RowHeadersVisible = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.DGVOperadores.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DGVOperadores.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVOperadores.Size = New System.Drawing.Size(578, 390)
        Me.DGVOperadores.TabIndex = 166
        '
        'tretret
        '
        Me.tretret.HeaderText = ""
        Me.tretret.Name = "tretret"
        Me.tretret.Visible = False
        Me.tretret.Width = 30
        '
        'CodEmpresa
        '
        Me.CodEmpresa.DataPropertyName = "CodEmpresa"
        Me.CodEmpresa.HeaderText = "CodEmpresa"
        Me.CodEmpresa.Name = "CodEmpresa"
        Me.CodEmpresa.Visible = False
        '
        'Numero
        '
        Me.Numero.DataPropertyName = "Numero"
        Me.Numero.HeaderText = "Numero"
        Me.Numero.Name = "Numero"
        '
        'Nome
        '
        Me.Nome.DataPropertyName = "Nome"
        Me.Nome.HeaderText = "Nome"
        Me.Nome.Name = "Nome"
        Me.Nome.Width = 420
        '
        'CasasDecimais
        '
        Me.CasasDecimais.DataPropertyName = "CasasDecimais"
        Me.CasasDecimais.HeaderText = "CasasDecimais"
        Me.CasasDecimais.Name = "CasasDecimais"
        Me.CasasDecimais.Visible = False
        '
        'Enviar
        '
        Me.Enviar.DataPropertyName = "Enviar"
        Me.Enviar.HeaderText = "Enviar"
        Me.Enviar.Name = "Enviar"
        Me.Enviar.Visible = False
        '
        'Column1
        '
        Me.Column1.FillWeight = 200.0!
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Image = My.Resources.Resources.eliminar_12x12_Dark
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 35
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        '
        'Panel9
        '
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel9.Location = New System.Drawing.Point(0, 87)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(22, 390)
        Me.Panel9.TabIndex = 165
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
        Me.Panel6.Controls.Add(Me.Panel1)
        Me.Panel6.Controls.Add(Me.PBApagarPesquisa)
        Me.Panel6.Controls.Add(Me.PictureBox2)
        Me.Panel6.Controls.Add(Me.TxtProcurarOperadores)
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
        'LblNovo
        '
        Me.LblNovo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblNovo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNovo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.LblNovo.Location = New System.Drawing.Point(529, 15)
        Me.LblNovo.Name = "LblNovo"
        Me.LblNovo.Size = New System.Drawing.Size(47, 19)
        Me.LblNovo.TabIndex = 164
        Me.LblNovo.Text = "NOVO"
        Me.LblNovo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBGravarBranco
        '
        Me.PBGravarBranco.BackgroundImage = My.Resources.Resources.Novo_Registo_Branco
        Me.PBGravarBranco.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBGravarBranco.Location = New System.Drawing.Point(496, 6)
        Me.PBGravarBranco.Name = "PBGravarBranco"
        Me.PBGravarBranco.Size = New System.Drawing.Size(86, 39)
        Me.PBGravarBranco.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PBGravarBranco.TabIndex = 163
        Me.PBGravarBranco.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LBLCDescricao)
        Me.Panel1.Controls.Add(Me.LblCCodigo)
        Me.Panel1.Controls.Add(Me.PBDelete)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 59)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(600, 28)
        Me.Panel1.TabIndex = 162
        '
        'LBLCDescricao
        '
        Me.LBLCDescricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLCDescricao.Location = New System.Drawing.Point(123, 7)
        Me.LBLCDescricao.Name = "LBLCDescricao"
        Me.LBLCDescricao.Size = New System.Drawing.Size(372, 19)
        Me.LBLCDescricao.TabIndex = 99
        Me.LBLCDescricao.Text = "Nome"
        Me.LBLCDescricao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCCodigo
        '
        Me.LblCCodigo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCCodigo.Location = New System.Drawing.Point(28, 7)
        Me.LblCCodigo.Name = "LblCCodigo"
        Me.LblCCodigo.Size = New System.Drawing.Size(91, 19)
        Me.LblCCodigo.TabIndex = 98
        Me.LblCCodigo.Text = "Código"
        Me.LblCCodigo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBDelete
        '
        Me.PBDelete.BackColor = System.Drawing.Color.White
        Me.PBDelete.BackgroundImage = My.Resources.Resources.eliminar_todos_16x16
        Me.PBDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDelete.ErrorImage = Nothing
        Me.PBDelete.Location = New System.Drawing.Point(548, -1)
        Me.PBDelete.Name = "PBDelete"
        Me.PBDelete.Size = New System.Drawing.Size(27, 27)
        Me.PBDelete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDelete.TabIndex = 97
        Me.PBDelete.TabStop = False
        '
        'PBApagarPesquisa
        '
        Me.PBApagarPesquisa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBApagarPesquisa.BackColor = System.Drawing.Color.White
        Me.PBApagarPesquisa.ErrorImage = Nothing
        Me.PBApagarPesquisa.Image = CType(resources.GetObject("PBApagarPesquisa.Image"), System.Drawing.Image)
        Me.PBApagarPesquisa.Location = New System.Drawing.Point(450, 12)
        Me.PBApagarPesquisa.Name = "PBApagarPesquisa"
        Me.PBApagarPesquisa.Size = New System.Drawing.Size(27, 27)
        Me.PBApagarPesquisa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBApagarPesquisa.TabIndex = 96
        Me.PBApagarPesquisa.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(315, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(30, 27)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 95
        Me.PictureBox2.TabStop = False
        '
        'TxtProcurarOperadores
        '
        Me.TxtProcurarOperadores.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtProcurarOperadores.BackColor = System.Drawing.Color.White
        Me.TxtProcurarOperadores.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtProcurarOperadores.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtProcurarOperadores.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtProcurarOperadores.Location = New System.Drawing.Point(348, 17)
        Me.TxtProcurarOperadores.Name = "TxtProcurarOperadores"
        Me.TxtProcurarOperadores.Size = New System.Drawing.Size(97, 16)
        Me.TxtProcurarOperadores.TabIndex = 94
        Me.TxtProcurarOperadores.TabStop = False
        Me.TxtProcurarOperadores.Text = "Pesquisar"
        '
        'LblIndicacao
        '
        Me.LblIndicacao.AutoSize = True
        Me.LblIndicacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIndicacao.Location = New System.Drawing.Point(19, 24)
        Me.LblIndicacao.Name = "LblIndicacao"
        Me.LblIndicacao.Size = New System.Drawing.Size(211, 15)
        Me.LblIndicacao.TabIndex = 2
        Me.LblIndicacao.Text = "Selecione o operador para poder editar"
        '
        'LblTexto
        '
        Me.LblTexto.AutoSize = True
        Me.LblTexto.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTexto.Location = New System.Drawing.Point(19, 8)
        Me.LblTexto.Name = "LblTexto"
        Me.LblTexto.Size = New System.Drawing.Size(131, 17)
        Me.LblTexto.TabIndex = 0
        Me.LblTexto.Text = "Lista de Operadores"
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
        'PBGravarVermelho
        '
        Me.PBGravarVermelho.BackgroundImage = My.Resources.Resources.Novo_Registo_Vermelho
        Me.PBGravarVermelho.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBGravarVermelho.Location = New System.Drawing.Point(496, 6)
        Me.PBGravarVermelho.Name = "PBGravarVermelho"
        Me.PBGravarVermelho.Size = New System.Drawing.Size(85, 38)
        Me.PBGravarVermelho.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PBGravarVermelho.TabIndex = 165
        Me.PBGravarVermelho.TabStop = False
        Me.PBGravarVermelho.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel4.Location = New System.Drawing.Point(622, 41)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(22, 501)
        Me.Panel4.TabIndex = 172
        '
        'PnlSuperiorFamilia
        '
        Me.PnlSuperiorFamilia.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.PnlSuperiorFamilia.Controls.Add(Me.PBCancela)
        Me.PnlSuperiorFamilia.Controls.Add(Me.LblCancela)
        Me.PnlSuperiorFamilia.Controls.Add(Me.Panel7)
        Me.PnlSuperiorFamilia.Controls.Add(Me.LblGravar)
        Me.PnlSuperiorFamilia.Controls.Add(Me.PBGrava)
        Me.PnlSuperiorFamilia.Controls.Add(Me.LblOperadoresEsq)
        Me.PnlSuperiorFamilia.Controls.Add(Me.ShapeContainer1)
        Me.PnlSuperiorFamilia.Controls.Add(Me.PBAllEmpresas)
        Me.PnlSuperiorFamilia.Controls.Add(Me.PictureBox1)
        Me.PnlSuperiorFamilia.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperiorFamilia.Location = New System.Drawing.Point(644, 41)
        Me.PnlSuperiorFamilia.Name = "PnlSuperiorFamilia"
        Me.PnlSuperiorFamilia.Size = New System.Drawing.Size(556, 59)
        Me.PnlSuperiorFamilia.TabIndex = 173
        '
        'PBCancela
        '
        Me.PBCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBCancela.BackColor = System.Drawing.Color.White
        Me.PBCancela.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBCancela.ErrorImage = Nothing
        Me.PBCancela.Image = My.Resources.Resources.cancelar_12x12
        Me.PBCancela.Location = New System.Drawing.Point(317, 17)
        Me.PBCancela.Name = "PBCancela"
        Me.PBCancela.Size = New System.Drawing.Size(20, 20)
        Me.PBCancela.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBCancela.TabIndex = 201
        Me.PBCancela.TabStop = False
        Me.PBCancela.Visible = False
        '
        'LblCancela
        '
        Me.LblCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblCancela.BackColor = System.Drawing.Color.White
        Me.LblCancela.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblCancela.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCancela.ForeColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.LblCancela.Location = New System.Drawing.Point(341, 17)
        Me.LblCancela.Name = "LblCancela"
        Me.LblCancela.Size = New System.Drawing.Size(70, 19)
        Me.LblCancela.TabIndex = 200
        Me.LblCancela.Text = "CANCELAR"
        Me.LblCancela.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblCancela.Visible = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel7.Location = New System.Drawing.Point(534, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(22, 59)
        Me.Panel7.TabIndex = 173
        '
        'LblGravar
        '
        Me.LblGravar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblGravar.BackColor = System.Drawing.Color.White
        Me.LblGravar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblGravar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblGravar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.LblGravar.Location = New System.Drawing.Point(461, 17)
        Me.LblGravar.Name = "LblGravar"
        Me.LblGravar.Size = New System.Drawing.Size(54, 19)
        Me.LblGravar.TabIndex = 165
        Me.LblGravar.Text = "GRAVAR"
        Me.LblGravar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblGravar.Visible = False
        '
        'PBGrava
        '
        Me.PBGrava.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBGrava.BackColor = System.Drawing.Color.White
        Me.PBGrava.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBGrava.ErrorImage = Nothing
        Me.PBGrava.Image = My.Resources.Resources.gravar_16x16
        Me.PBGrava.Location = New System.Drawing.Point(436, 17)
        Me.PBGrava.Name = "PBGrava"
        Me.PBGrava.Size = New System.Drawing.Size(20, 20)
        Me.PBGrava.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBGrava.TabIndex = 171
        Me.PBGrava.TabStop = False
        Me.PBGrava.Visible = False
        '
        'LblOperadoresEsq
        '
        Me.LblOperadoresEsq.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.LblOperadoresEsq.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblOperadoresEsq.ForeColor = System.Drawing.Color.White
        Me.LblOperadoresEsq.Location = New System.Drawing.Point(6, 15)
        Me.LblOperadoresEsq.Name = "LblOperadoresEsq"
        Me.LblOperadoresEsq.Size = New System.Drawing.Size(213, 22)
        Me.LblOperadoresEsq.TabIndex = 100
        Me.LblOperadoresEsq.Text = "Operadores"
        Me.LblOperadoresEsq.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSCancelar, Me.RSGravar})
        Me.ShapeContainer1.Size = New System.Drawing.Size(556, 59)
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
        Me.RSCancelar.Location = New System.Drawing.Point(312, 8)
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
        Me.RSGravar.CornerRadius = 4
        Me.RSGravar.Location = New System.Drawing.Point(423, 9)
        Me.RSGravar.Name = "RSGravar"
        Me.RSGravar.Size = New System.Drawing.Size(103, 35)
        Me.RSGravar.Visible = False
        '
        'PBAllEmpresas
        '
        Me.PBAllEmpresas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBAllEmpresas.BackColor = System.Drawing.Color.White
        Me.PBAllEmpresas.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBAllEmpresas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBAllEmpresas.Location = New System.Drawing.Point(423, 9)
        Me.PBAllEmpresas.Name = "PBAllEmpresas"
        Me.PBAllEmpresas.Size = New System.Drawing.Size(103, 35)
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
        Me.PictureBox1.Location = New System.Drawing.Point(312, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(103, 37)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 207
        Me.PictureBox1.TabStop = False
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.Controls.Add(Me.PBMostrarRArtigos)
        Me.Panel8.Controls.Add(Me.CmbRArtigos)
        Me.Panel8.Controls.Add(Me.LblRemoverArtigos)
        Me.Panel8.Controls.Add(Me.Panel2)
        Me.Panel8.Controls.Add(Me.PBFecharConta)
        Me.Panel8.Controls.Add(Me.PBAlterarPrecoseArt)
        Me.Panel8.Controls.Add(Me.PBAdministrador)
        Me.Panel8.Controls.Add(Me.PBRegistarArtSemPreco)
        Me.Panel8.Controls.Add(Me.PBMoverArtigos)
        Me.Panel8.Controls.Add(Me.ChkFecharConta)
        Me.Panel8.Controls.Add(Me.ChkAlterarPrecoseArtigos)
        Me.Panel8.Controls.Add(Me.ChkMoverArtigos)
        Me.Panel8.Controls.Add(Me.ChkRegistarArtigosSemPreco)
        Me.Panel8.Controls.Add(Me.ChkAdministrador)
        Me.Panel8.Controls.Add(Me.TxtPassword)
        Me.Panel8.Controls.Add(Me.LblPassword)
        Me.Panel8.Controls.Add(Me.Panel5)
        Me.Panel8.Controls.Add(Me.TxtCodigo)
        Me.Panel8.Controls.Add(Me.TxtDescricao)
        Me.Panel8.Controls.Add(Me.LblDescricao)
        Me.Panel8.Controls.Add(Me.LblCodigo)
        Me.Panel8.Controls.Add(Me.LblIndicaCampos)
        Me.Panel8.Controls.Add(Me.ShapeContainer3)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(644, 100)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(556, 442)
        Me.Panel8.TabIndex = 174
        '
        'PBMostrarRArtigos
        '
        Me.PBMostrarRArtigos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMostrarRArtigos.Image = My.Resources.Resources.baixo_10x10
        Me.PBMostrarRArtigos.Location = New System.Drawing.Point(317, 143)
        Me.PBMostrarRArtigos.Name = "PBMostrarRArtigos"
        Me.PBMostrarRArtigos.Size = New System.Drawing.Size(22, 23)
        Me.PBMostrarRArtigos.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMostrarRArtigos.TabIndex = 220
        Me.PBMostrarRArtigos.TabStop = False
        '
        'CmbRArtigos
        '
        Me.CmbRArtigos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CmbRArtigos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbRArtigos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbRArtigos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbRArtigos.Location = New System.Drawing.Point(185, 143)
        Me.CmbRArtigos.Name = "CmbRArtigos"
        Me.CmbRArtigos.Size = New System.Drawing.Size(153, 23)
        Me.CmbRArtigos.TabIndex = 103
        Me.CmbRArtigos.Tag = ""
        '
        'LblRemoverArtigos
        '
        Me.LblRemoverArtigos.AutoSize = True
        Me.LblRemoverArtigos.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRemoverArtigos.Location = New System.Drawing.Point(185, 118)
        Me.LblRemoverArtigos.Name = "LblRemoverArtigos"
        Me.LblRemoverArtigos.Size = New System.Drawing.Size(91, 13)
        Me.LblRemoverArtigos.TabIndex = 218
        Me.LblRemoverArtigos.Text = "Remover Artigos"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 418)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(534, 24)
        Me.Panel2.TabIndex = 217
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 1
        '
        'PBFecharConta
        '
        Me.PBFecharConta.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PBFecharConta.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBFecharConta.ErrorImage = Nothing
        Me.PBFecharConta.Image = My.Resources.Resources.check_10x10_White
        Me.PBFecharConta.Location = New System.Drawing.Point(244, 236)
        Me.PBFecharConta.Name = "PBFecharConta"
        Me.PBFecharConta.Size = New System.Drawing.Size(13, 13)
        Me.PBFecharConta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBFecharConta.TabIndex = 216
        Me.PBFecharConta.TabStop = False
        Me.PBFecharConta.Visible = False
        '
        'PBAlterarPrecoseArt
        '
        Me.PBAlterarPrecoseArt.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PBAlterarPrecoseArt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBAlterarPrecoseArt.ErrorImage = Nothing
        Me.PBAlterarPrecoseArt.Image = My.Resources.Resources.check_10x10_White
        Me.PBAlterarPrecoseArt.Location = New System.Drawing.Point(244, 201)
        Me.PBAlterarPrecoseArt.Name = "PBAlterarPrecoseArt"
        Me.PBAlterarPrecoseArt.Size = New System.Drawing.Size(13, 13)
        Me.PBAlterarPrecoseArt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBAlterarPrecoseArt.TabIndex = 215
        Me.PBAlterarPrecoseArt.TabStop = False
        Me.PBAlterarPrecoseArt.Visible = False
        '
        'PBAdministrador
        '
        Me.PBAdministrador.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PBAdministrador.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBAdministrador.ErrorImage = Nothing
        Me.PBAdministrador.Image = My.Resources.Resources.check_10x10_White
        Me.PBAdministrador.Location = New System.Drawing.Point(18, 201)
        Me.PBAdministrador.Name = "PBAdministrador"
        Me.PBAdministrador.Size = New System.Drawing.Size(13, 13)
        Me.PBAdministrador.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBAdministrador.TabIndex = 214
        Me.PBAdministrador.TabStop = False
        Me.PBAdministrador.Visible = False
        '
        'PBRegistarArtSemPreco
        '
        Me.PBRegistarArtSemPreco.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PBRegistarArtSemPreco.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBRegistarArtSemPreco.ErrorImage = Nothing
        Me.PBRegistarArtSemPreco.Image = My.Resources.Resources.check_10x10_White
        Me.PBRegistarArtSemPreco.Location = New System.Drawing.Point(18, 236)
        Me.PBRegistarArtSemPreco.Name = "PBRegistarArtSemPreco"
        Me.PBRegistarArtSemPreco.Size = New System.Drawing.Size(13, 13)
        Me.PBRegistarArtSemPreco.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBRegistarArtSemPreco.TabIndex = 213
        Me.PBRegistarArtSemPreco.TabStop = False
        Me.PBRegistarArtSemPreco.Visible = False
        '
        'PBMoverArtigos
        '
        Me.PBMoverArtigos.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PBMoverArtigos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMoverArtigos.ErrorImage = Nothing
        Me.PBMoverArtigos.Image = My.Resources.Resources.check_10x10_White
        Me.PBMoverArtigos.Location = New System.Drawing.Point(18, 270)
        Me.PBMoverArtigos.Name = "PBMoverArtigos"
        Me.PBMoverArtigos.Size = New System.Drawing.Size(13, 13)
        Me.PBMoverArtigos.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMoverArtigos.TabIndex = 212
        Me.PBMoverArtigos.TabStop = False
        Me.PBMoverArtigos.Visible = False
        '
        'ChkFecharConta
        '
        Me.ChkFecharConta.AutoSize = True
        Me.ChkFecharConta.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChkFecharConta.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkFecharConta.Location = New System.Drawing.Point(244, 235)
        Me.ChkFecharConta.Name = "ChkFecharConta"
        Me.ChkFecharConta.Size = New System.Drawing.Size(94, 17)
        Me.ChkFecharConta.TabIndex = 108
        Me.ChkFecharConta.Text = "Fechar Conta"
        Me.ChkFecharConta.UseVisualStyleBackColor = True
        '
        'ChkAlterarPrecoseArtigos
        '
        Me.ChkAlterarPrecoseArtigos.AutoSize = True
        Me.ChkAlterarPrecoseArtigos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChkAlterarPrecoseArtigos.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkAlterarPrecoseArtigos.Location = New System.Drawing.Point(244, 200)
        Me.ChkAlterarPrecoseArtigos.Name = "ChkAlterarPrecoseArtigos"
        Me.ChkAlterarPrecoseArtigos.Size = New System.Drawing.Size(145, 17)
        Me.ChkAlterarPrecoseArtigos.TabIndex = 107
        Me.ChkAlterarPrecoseArtigos.Text = "Alterar Preços e Artigos"
        Me.ChkAlterarPrecoseArtigos.UseVisualStyleBackColor = True
        '
        'ChkMoverArtigos
        '
        Me.ChkMoverArtigos.AutoSize = True
        Me.ChkMoverArtigos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChkMoverArtigos.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkMoverArtigos.Location = New System.Drawing.Point(18, 269)
        Me.ChkMoverArtigos.Name = "ChkMoverArtigos"
        Me.ChkMoverArtigos.Size = New System.Drawing.Size(98, 17)
        Me.ChkMoverArtigos.TabIndex = 106
        Me.ChkMoverArtigos.Text = "Mover Artigos"
        Me.ChkMoverArtigos.UseVisualStyleBackColor = True
        '
        'ChkRegistarArtigosSemPreco
        '
        Me.ChkRegistarArtigosSemPreco.AutoSize = True
        Me.ChkRegistarArtigosSemPreco.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChkRegistarArtigosSemPreco.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkRegistarArtigosSemPreco.Location = New System.Drawing.Point(18, 235)
        Me.ChkRegistarArtigosSemPreco.Name = "ChkRegistarArtigosSemPreco"
        Me.ChkRegistarArtigosSemPreco.Size = New System.Drawing.Size(162, 17)
        Me.ChkRegistarArtigosSemPreco.TabIndex = 105
        Me.ChkRegistarArtigosSemPreco.Text = "Registar Artigos sem Preço"
        Me.ChkRegistarArtigosSemPreco.UseVisualStyleBackColor = True
        '
        'ChkAdministrador
        '
        Me.ChkAdministrador.AutoSize = True
        Me.ChkAdministrador.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChkAdministrador.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkAdministrador.Location = New System.Drawing.Point(18, 200)
        Me.ChkAdministrador.Name = "ChkAdministrador"
        Me.ChkAdministrador.Size = New System.Drawing.Size(99, 17)
        Me.ChkAdministrador.TabIndex = 104
        Me.ChkAdministrador.Text = "Administrador"
        Me.ChkAdministrador.UseVisualStyleBackColor = True
        '
        'TxtPassword
        '
        Me.TxtPassword.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtPassword.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtPassword.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPassword.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtPassword.Location = New System.Drawing.Point(18, 147)
        Me.TxtPassword.MaxLength = 6
        Me.TxtPassword.Name = "TxtPassword"
        Me.TxtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtPassword.Size = New System.Drawing.Size(133, 15)
        Me.TxtPassword.TabIndex = 102
        '
        'LblPassword
        '
        Me.LblPassword.AutoSize = True
        Me.LblPassword.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPassword.Location = New System.Drawing.Point(11, 116)
        Me.LblPassword.Name = "LblPassword"
        Me.LblPassword.Size = New System.Drawing.Size(56, 13)
        Me.LblPassword.TabIndex = 168
        Me.LblPassword.Text = "Password"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.Location = New System.Drawing.Point(534, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(22, 442)
        Me.Panel5.TabIndex = 167
        '
        'TxtCodigo
        '
        Me.TxtCodigo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtCodigo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtCodigo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodigo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtCodigo.Location = New System.Drawing.Point(19, 68)
        Me.TxtCodigo.MaxLength = 3
        Me.TxtCodigo.Name = "TxtCodigo"
        Me.TxtCodigo.Size = New System.Drawing.Size(76, 15)
        Me.TxtCodigo.TabIndex = 100
        '
        'TxtDescricao
        '
        Me.TxtDescricao.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtDescricao.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtDescricao.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDescricao.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtDescricao.Location = New System.Drawing.Point(119, 68)
        Me.TxtDescricao.MaxLength = 40
        Me.TxtDescricao.Name = "TxtDescricao"
        Me.TxtDescricao.Size = New System.Drawing.Size(337, 15)
        Me.TxtDescricao.TabIndex = 101
        '
        'LblDescricao
        '
        Me.LblDescricao.AutoSize = True
        Me.LblDescricao.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescricao.Location = New System.Drawing.Point(114, 42)
        Me.LblDescricao.Name = "LblDescricao"
        Me.LblDescricao.Size = New System.Drawing.Size(37, 13)
        Me.LblDescricao.TabIndex = 6
        Me.LblDescricao.Text = "Nome"
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(11, 42)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(45, 13)
        Me.LblCodigo.TabIndex = 5
        Me.LblCodigo.Text = "Código"
        '
        'LblIndicaCampos
        '
        Me.LblIndicaCampos.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.LblIndicaCampos.AutoSize = True
        Me.LblIndicaCampos.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIndicaCampos.Location = New System.Drawing.Point(7, 12)
        Me.LblIndicaCampos.Name = "LblIndicaCampos"
        Me.LblIndicaCampos.Size = New System.Drawing.Size(372, 17)
        Me.LblIndicaCampos.TabIndex = 3
        Me.LblIndicaCampos.Text = "Preencha os campos que se seguem para editar o operador"
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1, Me.RectangleShape5, Me.RSPassword, Me.RSPassword2, Me.RSDescricao, Me.RSCodigo, Me.RSDescricao2, Me.RSCodigo2})
        Me.ShapeContainer3.Size = New System.Drawing.Size(556, 442)
        Me.ShapeContainer3.TabIndex = 4
        Me.ShapeContainer3.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RectangleShape1.CornerRadius = 5
        Me.RectangleShape1.Location = New System.Drawing.Point(179, 138)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(167, 32)
        '
        'RectangleShape5
        '
        Me.RectangleShape5.BackColor = System.Drawing.Color.White
        Me.RectangleShape5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape5.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape5.CornerRadius = 5
        Me.RectangleShape5.Location = New System.Drawing.Point(180, 138)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(163, 31)
        Me.RectangleShape5.Visible = False
        '
        'RSPassword
        '
        Me.RSPassword.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSPassword.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSPassword.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSPassword.CornerRadius = 5
        Me.RSPassword.Location = New System.Drawing.Point(12, 138)
        Me.RSPassword.Name = "RSPassword"
        Me.RSPassword.Size = New System.Drawing.Size(147, 32)
        '
        'RSPassword2
        '
        Me.RSPassword2.BackColor = System.Drawing.Color.White
        Me.RSPassword2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSPassword2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSPassword2.CornerRadius = 5
        Me.RSPassword2.Location = New System.Drawing.Point(13, 138)
        Me.RSPassword2.Name = "RSPassword2"
        Me.RSPassword2.Size = New System.Drawing.Size(143, 31)
        '
        'RSDescricao
        '
        Me.RSDescricao.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSDescricao.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSDescricao.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSDescricao.CornerRadius = 5
        Me.RSDescricao.Location = New System.Drawing.Point(111, 60)
        Me.RSDescricao.Name = "RSDescricao"
        Me.RSDescricao.Size = New System.Drawing.Size(348, 32)
        '
        'RSCodigo
        '
        Me.RSCodigo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSCodigo.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSCodigo.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSCodigo.CornerRadius = 5
        Me.RSCodigo.Location = New System.Drawing.Point(14, 60)
        Me.RSCodigo.Name = "RSCodigo"
        Me.RSCodigo.Size = New System.Drawing.Size(89, 32)
        '
        'RSDescricao2
        '
        Me.RSDescricao2.BackColor = System.Drawing.Color.White
        Me.RSDescricao2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSDescricao2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSDescricao2.CornerRadius = 5
        Me.RSDescricao2.Location = New System.Drawing.Point(112, 60)
        Me.RSDescricao2.Name = "RSDescricao2"
        Me.RSDescricao2.Size = New System.Drawing.Size(347, 31)
        '
        'RSCodigo2
        '
        Me.RSCodigo2.BackColor = System.Drawing.Color.White
        Me.RSCodigo2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSCodigo2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSCodigo2.CornerRadius = 5
        Me.RSCodigo2.Location = New System.Drawing.Point(14, 60)
        Me.RSCodigo2.Name = "RSCodigo2"
        Me.RSCodigo2.Size = New System.Drawing.Size(87, 31)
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
        Me.PnlMsg.Location = New System.Drawing.Point(401, 206)
        Me.PnlMsg.Name = "PnlMsg"
        Me.PnlMsg.Size = New System.Drawing.Size(403, 188)
        Me.PnlMsg.TabIndex = 175
        Me.PnlMsg.Visible = False
        '
        'lblMsg
        '
        Me.lblMsg.BackColor = System.Drawing.Color.White
        Me.lblMsg.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.lblSuperior.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.BtnSim.Location = New System.Drawing.Point(286, 144)
        Me.BtnSim.Name = "BtnSim"
        Me.BtnSim.Size = New System.Drawing.Size(103, 30)
        Me.BtnSim.TabIndex = 205
        Me.BtnSim.Text = "ELIMINAR"
        Me.BtnSim.UseVisualStyleBackColor = False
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
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape3, Me.RSBorderForm, Me.RectangleShape2})
        Me.ShapeContainer4.Size = New System.Drawing.Size(403, 188)
        Me.ShapeContainer4.TabIndex = 209
        Me.ShapeContainer4.TabStop = False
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
        'FrmOperadoresV2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1200, 600)
        Me.Controls.Add(Me.PnlMsg)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.PnlSuperiorFamilia)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.PnlEsqPrincipal)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.PnlSuperiorBlack)
        Me.Controls.Add(Me.PnlSuperior)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmOperadoresV2"
        Me.Text = "FrmOperadoresV2"
        Me.PnlSuperior.ResumeLayout(False)
        Me.PnlSuperiorBlack.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBReceber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEnviar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEsqPrincipal.ResumeLayout(False)
        Me.PnlEsquerdo.ResumeLayout(False)
        CType(Me.DGVOperadores, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.PBGravarBranco, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PBDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBApagarPesquisa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGravarVermelho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlSuperiorFamilia.ResumeLayout(False)
        CType(Me.PBCancela, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGrava, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBAllEmpresas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.PBMostrarRArtigos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PBFecharConta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBAlterarPrecoseArt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBAdministrador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRegistarArtSemPreco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMoverArtigos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlMsg.ResumeLayout(False)
        CType(Me.PBClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBNao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
