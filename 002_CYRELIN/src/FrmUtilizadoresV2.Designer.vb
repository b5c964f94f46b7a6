Partial Class FrmUtilizadoresV2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmUtilizadoresV2))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PnlSuperior = New System.Windows.Forms.Panel()
        Me.PnlRestauro = New System.Windows.Forms.Panel()
        Me.LblConfig5 = New System.Windows.Forms.Label()
        Me.LblConfig4 = New System.Windows.Forms.Label()
        Me.LblConfig3 = New System.Windows.Forms.Label()
        Me.LblConfig2 = New System.Windows.Forms.Label()
        Me.PnlBarraBotoes = New System.Windows.Forms.Panel()
        Me.LblConfig1 = New System.Windows.Forms.Label()
        Me.LblConfig0 = New System.Windows.Forms.Label()
        Me.LblGeral = New System.Windows.Forms.Label()
        Me.LblNome = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PnlSuperiorBlack = New System.Windows.Forms.Panel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.LblCancelar = New System.Windows.Forms.Label()
        Me.PBCancelar = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSCancelarVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlEsqPrincipal = New System.Windows.Forms.Panel()
        Me.PnlEsquerdo = New System.Windows.Forms.Panel()
        Me.DGVUtilizadores = New System.Windows.Forms.DataGridView()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Imagem = New System.Windows.Forms.DataGridViewImageColumn()
        Me.CodOp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoOp = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ActivoOP = New System.Windows.Forms.DataGridViewImageColumn()
        Me.PassOP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Linguagem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Perfil = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.LblContador = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.LblNovo = New System.Windows.Forms.Label()
        Me.PBGravarBranco = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LblCAtivo = New System.Windows.Forms.Label()
        Me.PBDelete = New System.Windows.Forms.PictureBox()
        Me.LblCAdmin = New System.Windows.Forms.Label()
        Me.LblCNome = New System.Windows.Forms.Label()
        Me.PBApagarPesquisa = New System.Windows.Forms.PictureBox()
        Me.PBLupa = New System.Windows.Forms.PictureBox()
        Me.TxtProcurarUtilizadores = New System.Windows.Forms.TextBox()
        Me.LblIndicacao = New System.Windows.Forms.Label()
        Me.LblTexto = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PBGravarVermelho = New System.Windows.Forms.PictureBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PnlDireito = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Lbl100x100 = New System.Windows.Forms.Label()
        Me.PBImg = New System.Windows.Forms.PictureBox()
        Me.LblEscolherFoto = New System.Windows.Forms.Label()
        Me.PB = New System.Windows.Forms.PictureBox()
        Me.LblActivo = New System.Windows.Forms.Label()
        Me.TxtEscolherImagem = New System.Windows.Forms.TextBox()
        Me.PBFoto = New System.Windows.Forms.PictureBox()
        Me.PBEscImg = New System.Windows.Forms.PictureBox()
        Me.LblImagem = New System.Windows.Forms.Label()
        Me.ChkAdmin = New System.Windows.Forms.PictureBox()
        Me.ChkNotAdmin = New System.Windows.Forms.PictureBox()
        Me.PBMostrarPerfis = New System.Windows.Forms.PictureBox()
        Me.CmbPerfis = New System.Windows.Forms.ComboBox()
        Me.LblPerfil = New System.Windows.Forms.Label()
        Me.PBMostrarIdiomas = New System.Windows.Forms.PictureBox()
        Me.CmbIdiomas = New System.Windows.Forms.ComboBox()
        Me.LblPassword = New System.Windows.Forms.Label()
        Me.TxtPassword = New CYRELIN.CaixaTexto()
        Me.TxtNome = New CYRELIN.CaixaTexto()
        Me.LblIdioma = New System.Windows.Forms.Label()
        Me.LblNomeUser = New System.Windows.Forms.Label()
        Me.LblIndicaCampos = New System.Windows.Forms.Label()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSEscolherFoto = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSFoto = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSNome2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSNome = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlSuperiorUsers = New System.Windows.Forms.Panel()
        Me.PBCancela = New System.Windows.Forms.PictureBox()
        Me.LblCancela = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.LblGravar = New System.Windows.Forms.Label()
        Me.PBGrava = New System.Windows.Forms.PictureBox()
        Me.LblUserEsq = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSCancelar = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSGravar = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PBAllEmpresas = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.OpenFileDialogFoto = New System.Windows.Forms.OpenFileDialog()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn3 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.PnlMsg = New System.Windows.Forms.Panel()
        Me.BtnCancelar = New System.Windows.Forms.Button()
        Me.lblMsg = New System.Windows.Forms.Label()
        Me.lblSuperior = New System.Windows.Forms.Label()
        Me.PBClose = New System.Windows.Forms.PictureBox()
        Me.BtnSim = New System.Windows.Forms.Button()
        Me.PBNao = New System.Windows.Forms.PictureBox()
        Me.PBEliminar = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer6 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSBorderForm = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape8 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlSuperior.SuspendLayout()
        Me.PnlSuperiorBlack.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEsqPrincipal.SuspendLayout()
        Me.PnlEsquerdo.SuspendLayout()
        CType(Me.DGVUtilizadores, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.PBGravarBranco, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PBDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBApagarPesquisa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBLupa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGravarVermelho, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlDireito.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.PBImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBFoto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEscImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkAdmin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkNotAdmin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMostrarPerfis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMostrarIdiomas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlSuperiorUsers.SuspendLayout()
        CType(Me.PBCancela, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGrava, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBAllEmpresas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlMsg.SuspendLayout()
        CType(Me.PBClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBNao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PnlSuperior
        '
        Me.PnlSuperior.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.PnlSuperior.Controls.Add(Me.PnlRestauro)
        Me.PnlSuperior.Controls.Add(Me.LblConfig5)
        Me.PnlSuperior.Controls.Add(Me.LblConfig4)
        Me.PnlSuperior.Controls.Add(Me.LblConfig3)
        Me.PnlSuperior.Controls.Add(Me.LblConfig2)
        Me.PnlSuperior.Controls.Add(Me.PnlBarraBotoes)
        Me.PnlSuperior.Controls.Add(Me.LblConfig1)
        Me.PnlSuperior.Controls.Add(Me.LblConfig0)
        Me.PnlSuperior.Controls.Add(Me.LblGeral)
        Me.PnlSuperior.Controls.Add(Me.LblNome)
        Me.PnlSuperior.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperior.Location = New System.Drawing.Point(0, 0)
        Me.PnlSuperior.Name = "PnlSuperior"
        Me.PnlSuperior.Size = New System.Drawing.Size(1200, 67)
        Me.PnlSuperior.TabIndex = 96
        '
        'PnlRestauro
        '
        Me.PnlRestauro.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.PnlRestauro.Location = New System.Drawing.Point(521, 60)
        Me.PnlRestauro.Name = "PnlRestauro"
        Me.PnlRestauro.Size = New System.Drawing.Size(137, 4)
        Me.PnlRestauro.TabIndex = 181
        Me.PnlRestauro.Visible = False
        '
        'LblConfig5
        '
        Me.LblConfig5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblConfig5.Enabled = False
        Me.LblConfig5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblConfig5.Location = New System.Drawing.Point(668, 41)
        Me.LblConfig5.Name = "LblConfig5"
        Me.LblConfig5.Size = New System.Drawing.Size(148, 20)
        Me.LblConfig5.TabIndex = 180
        Me.LblConfig5.Text = "Base de Dados"
        Me.LblConfig5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblConfig4
        '
        Me.LblConfig4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblConfig4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblConfig4.Location = New System.Drawing.Point(514, 41)
        Me.LblConfig4.Name = "LblConfig4"
        Me.LblConfig4.Size = New System.Drawing.Size(148, 20)
        Me.LblConfig4.TabIndex = 179
        Me.LblConfig4.Text = "Backup e Restauro"
        Me.LblConfig4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblConfig3
        '
        Me.LblConfig3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblConfig3.Enabled = False
        Me.LblConfig3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblConfig3.Location = New System.Drawing.Point(414, 41)
        Me.LblConfig3.Name = "LblConfig3"
        Me.LblConfig3.Size = New System.Drawing.Size(88, 20)
        Me.LblConfig3.TabIndex = 178
        Me.LblConfig3.Text = "Tarefas"
        Me.LblConfig3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblConfig2
        '
        Me.LblConfig2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblConfig2.Enabled = False
        Me.LblConfig2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblConfig2.Location = New System.Drawing.Point(314, 41)
        Me.LblConfig2.Name = "LblConfig2"
        Me.LblConfig2.Size = New System.Drawing.Size(88, 20)
        Me.LblConfig2.TabIndex = 177
        Me.LblConfig2.Text = "Favoritos"
        Me.LblConfig2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlBarraBotoes
        '
        Me.PnlBarraBotoes.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.PnlBarraBotoes.Location = New System.Drawing.Point(14, 63)
        Me.PnlBarraBotoes.Name = "PnlBarraBotoes"
        Me.PnlBarraBotoes.Size = New System.Drawing.Size(88, 4)
        Me.PnlBarraBotoes.TabIndex = 176
        Me.PnlBarraBotoes.Visible = False
        '
        'LblConfig1
        '
        Me.LblConfig1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblConfig1.Enabled = False
        Me.LblConfig1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblConfig1.Location = New System.Drawing.Point(214, 41)
        Me.LblConfig1.Name = "LblConfig1"
        Me.LblConfig1.Size = New System.Drawing.Size(88, 20)
        Me.LblConfig1.TabIndex = 175
        Me.LblConfig1.Text = "Preços"
        Me.LblConfig1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblConfig0
        '
        Me.LblConfig0.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LblConfig0.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblConfig0.Location = New System.Drawing.Point(114, 41)
        Me.LblConfig0.Name = "LblConfig0"
        Me.LblConfig0.Size = New System.Drawing.Size(88, 20)
        Me.LblConfig0.TabIndex = 174
        Me.LblConfig0.Text = "Utilizadores"
        Me.LblConfig0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblGeral
        '
        Me.LblGeral.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblGeral.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblGeral.Location = New System.Drawing.Point(14, 41)
        Me.LblGeral.Name = "LblGeral"
        Me.LblGeral.Size = New System.Drawing.Size(88, 20)
        Me.LblGeral.TabIndex = 173
        Me.LblGeral.Text = "Perfis"
        Me.LblGeral.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblNome
        '
        Me.LblNome.BackColor = System.Drawing.Color.Transparent
        Me.LblNome.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNome.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LblNome.Location = New System.Drawing.Point(12, 9)
        Me.LblNome.Name = "LblNome"
        Me.LblNome.Size = New System.Drawing.Size(218, 22)
        Me.LblNome.TabIndex = 91
        Me.LblNome.Text = "CONFIGURAÇÕES"
        Me.LblNome.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(0, 67)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(15, 533)
        Me.Panel3.TabIndex = 98
        '
        'PnlSuperiorBlack
        '
        Me.PnlSuperiorBlack.BackColor = System.Drawing.Color.White
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox4)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblCancelar)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBCancelar)
        Me.PnlSuperiorBlack.Controls.Add(Me.ShapeContainer5)
        Me.PnlSuperiorBlack.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlSuperiorBlack.Location = New System.Drawing.Point(15, 542)
        Me.PnlSuperiorBlack.Name = "PnlSuperiorBlack"
        Me.PnlSuperiorBlack.Size = New System.Drawing.Size(1185, 58)
        Me.PnlSuperiorBlack.TabIndex = 99
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.ErrorImage = Nothing
        Me.PictureBox4.Image = My.Resources.Resources.voltar_1_16x16
        Me.PictureBox4.Location = New System.Drawing.Point(32, 19)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox4.TabIndex = 173
        Me.PictureBox4.TabStop = False
        '
        'LblCancelar
        '
        Me.LblCancelar.BackColor = System.Drawing.Color.White
        Me.LblCancelar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblCancelar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCancelar.ForeColor = System.Drawing.Color.Black
        Me.LblCancelar.Location = New System.Drawing.Point(49, 18)
        Me.LblCancelar.Name = "LblCancelar"
        Me.LblCancelar.Size = New System.Drawing.Size(71, 19)
        Me.LblCancelar.TabIndex = 165
        Me.LblCancelar.Text = "VOLTAR"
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
        'ShapeContainer5
        '
        Me.ShapeContainer5.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer5.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSCancelarVer})
        Me.ShapeContainer5.Size = New System.Drawing.Size(1185, 58)
        Me.ShapeContainer5.TabIndex = 176
        Me.ShapeContainer5.TabStop = False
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
        Me.PnlEsqPrincipal.Location = New System.Drawing.Point(15, 67)
        Me.PnlEsqPrincipal.Name = "PnlEsqPrincipal"
        Me.PnlEsqPrincipal.Size = New System.Drawing.Size(600, 475)
        Me.PnlEsqPrincipal.TabIndex = 100
        '
        'PnlEsquerdo
        '
        Me.PnlEsquerdo.Controls.Add(Me.DGVUtilizadores)
        Me.PnlEsquerdo.Controls.Add(Me.Panel9)
        Me.PnlEsquerdo.Controls.Add(Me.Panel11)
        Me.PnlEsquerdo.Controls.Add(Me.Panel6)
        Me.PnlEsquerdo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlEsquerdo.Location = New System.Drawing.Point(0, 0)
        Me.PnlEsquerdo.Name = "PnlEsquerdo"
        Me.PnlEsquerdo.Size = New System.Drawing.Size(600, 475)
        Me.PnlEsquerdo.TabIndex = 159
        '
        'DGVUtilizadores
        '
        Me.DGVUtilizadores.AllowUserToAddRows = False
        Me.DGVUtilizadores.AllowUserToResizeColumns = False
        Me.DGVUtilizadores.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGVUtilizadores.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGVUtilizadores.BackgroundColor = System.Drawing.Color.White
        Me.DGVUtilizadores.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVUtilizadores.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVUtilizadores.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGVUtilizadores.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVUtilizadores.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column2, Me.Imagem, Me.CodOp, Me.TipoOp, Me.ActivoOP, Me.PassOP, Me.Linguagem, Me.Column1, Me.Perfil})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVUtilizadores.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGVUtilizadores.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVUtilizadores.GridColor = System.Drawing.Color.White
        Me.DGVUtilizadores.Location = New System.Drawing.Point(22, 87)
        Me.DGVUtilizadores.Name = "DGVUtilizadores"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVUtilizadores.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DGVUtilizadores.RowHeadersVisible = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.DGVUtilizadores.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DGVUtilizadores.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVUtilizadores.Size = New System.Drawing.Size(578, 364)
        Me.DGVUtilizadores.TabIndex = 165
        Me.DGVUtilizadores.TabStop = False
        '
        'Column2
        '
        Me.Column2.HeaderText = ""
        Me.Column2.Name = "Column2"
        Me.Column2.Visible = False
        Me.Column2.Width = 30
        '
        'Imagem
        '
        Me.Imagem.DataPropertyName = "Imagem"
        Me.Imagem.HeaderText = "Imagem"
        Me.Imagem.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.Imagem.Name = "Imagem"
        Me.Imagem.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Imagem.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Imagem.Width = 80
        '
        'CodOp
        '
        Me.CodOp.DataPropertyName = "CodOp"
        Me.CodOp.HeaderText = "CodOp"
        Me.CodOp.Name = "CodOp"
        Me.CodOp.Width = 250
        '
        'TipoOp
        '
        Me.TipoOp.DataPropertyName = "TipoOp"
        Me.TipoOp.HeaderText = "TipoOp"
        Me.TipoOp.Image = My.Resources.Resources.receber_16x16
        Me.TipoOp.Name = "TipoOp"
        Me.TipoOp.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TipoOp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'ActivoOP
        '
        Me.ActivoOP.DataPropertyName = "ActivoOP"
        Me.ActivoOP.HeaderText = "ActivoOP"
        Me.ActivoOP.Image = My.Resources.Resources.menu_abrir_24x24
        Me.ActivoOP.Name = "ActivoOP"
        Me.ActivoOP.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ActivoOP.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'PassOP
        '
        Me.PassOP.DataPropertyName = "PassOP"
        Me.PassOP.HeaderText = "PassOP"
        Me.PassOP.Name = "PassOP"
        Me.PassOP.Visible = False
        '
        'Linguagem
        '
        Me.Linguagem.DataPropertyName = "Idioma"
        Me.Linguagem.HeaderText = "Linguagem"
        Me.Linguagem.Name = "Linguagem"
        Me.Linguagem.Visible = False
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column1.FillWeight = 200.0!
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Image = My.Resources.Resources.eliminar_12x12_Dark
        Me.Column1.Name = "Column1"
        '
        'Perfil
        '
        Me.Perfil.DataPropertyName = "Perfil"
        Me.Perfil.HeaderText = "Perfil"
        Me.Perfil.Name = "Perfil"
        Me.Perfil.Visible = False
        '
        'Panel9
        '
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel9.Location = New System.Drawing.Point(0, 87)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(22, 364)
        Me.Panel9.TabIndex = 164
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel11.Controls.Add(Me.LblContador)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel11.Location = New System.Drawing.Point(0, 451)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(600, 24)
        Me.Panel11.TabIndex = 162
        '
        'LblContador
        '
        Me.LblContador.AutoSize = True
        Me.LblContador.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblContador.Location = New System.Drawing.Point(7, 3)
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
        Me.Panel6.Controls.Add(Me.PBLupa)
        Me.Panel6.Controls.Add(Me.TxtProcurarUtilizadores)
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
        Me.LblNovo.Location = New System.Drawing.Point(531, 27)
        Me.LblNovo.Name = "LblNovo"
        Me.LblNovo.Size = New System.Drawing.Size(49, 19)
        Me.LblNovo.TabIndex = 164
        Me.LblNovo.Text = "NOVO"
        Me.LblNovo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBGravarBranco
        '
        Me.PBGravarBranco.BackgroundImage = My.Resources.Resources.Novo_Registo_Branco
        Me.PBGravarBranco.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBGravarBranco.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBGravarBranco.Location = New System.Drawing.Point(500, 18)
        Me.PBGravarBranco.Name = "PBGravarBranco"
        Me.PBGravarBranco.Size = New System.Drawing.Size(86, 39)
        Me.PBGravarBranco.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PBGravarBranco.TabIndex = 163
        Me.PBGravarBranco.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LblCAtivo)
        Me.Panel1.Controls.Add(Me.PBDelete)
        Me.Panel1.Controls.Add(Me.LblCAdmin)
        Me.Panel1.Controls.Add(Me.LblCNome)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 59)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(600, 28)
        Me.Panel1.TabIndex = 162
        '
        'LblCAtivo
        '
        Me.LblCAtivo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCAtivo.Location = New System.Drawing.Point(456, 6)
        Me.LblCAtivo.Name = "LblCAtivo"
        Me.LblCAtivo.Size = New System.Drawing.Size(68, 19)
        Me.LblCAtivo.TabIndex = 98
        Me.LblCAtivo.Text = "Ativo"
        Me.LblCAtivo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBDelete
        '
        Me.PBDelete.BackColor = System.Drawing.Color.White
        Me.PBDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDelete.ErrorImage = Nothing
        Me.PBDelete.Image = My.Resources.Resources.eliminar_todos_16x16
        Me.PBDelete.Location = New System.Drawing.Point(559, -1)
        Me.PBDelete.Name = "PBDelete"
        Me.PBDelete.Size = New System.Drawing.Size(27, 27)
        Me.PBDelete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDelete.TabIndex = 97
        Me.PBDelete.TabStop = False
        '
        'LblCAdmin
        '
        Me.LblCAdmin.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCAdmin.Location = New System.Drawing.Point(340, 6)
        Me.LblCAdmin.Name = "LblCAdmin"
        Me.LblCAdmin.Size = New System.Drawing.Size(92, 19)
        Me.LblCAdmin.TabIndex = 7
        Me.LblCAdmin.Text = "Administrador"
        Me.LblCAdmin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCNome
        '
        Me.LblCNome.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCNome.Location = New System.Drawing.Point(118, 6)
        Me.LblCNome.Name = "LblCNome"
        Me.LblCNome.Size = New System.Drawing.Size(195, 19)
        Me.LblCNome.TabIndex = 6
        Me.LblCNome.Text = "Nome"
        Me.LblCNome.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBApagarPesquisa
        '
        Me.PBApagarPesquisa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBApagarPesquisa.BackColor = System.Drawing.Color.White
        Me.PBApagarPesquisa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBApagarPesquisa.ErrorImage = Nothing
        Me.PBApagarPesquisa.Image = CType(resources.GetObject("PBApagarPesquisa.Image"), System.Drawing.Image)
        Me.PBApagarPesquisa.Location = New System.Drawing.Point(450, 24)
        Me.PBApagarPesquisa.Name = "PBApagarPesquisa"
        Me.PBApagarPesquisa.Size = New System.Drawing.Size(27, 27)
        Me.PBApagarPesquisa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBApagarPesquisa.TabIndex = 96
        Me.PBApagarPesquisa.TabStop = False
        Me.PBApagarPesquisa.Visible = False
        '
        'PBLupa
        '
        Me.PBLupa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBLupa.BackColor = System.Drawing.Color.White
        Me.PBLupa.Image = CType(resources.GetObject("PBLupa.Image"), System.Drawing.Image)
        Me.PBLupa.Location = New System.Drawing.Point(315, 24)
        Me.PBLupa.Name = "PBLupa"
        Me.PBLupa.Size = New System.Drawing.Size(30, 27)
        Me.PBLupa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBLupa.TabIndex = 95
        Me.PBLupa.TabStop = False
        '
        'TxtProcurarUtilizadores
        '
        Me.TxtProcurarUtilizadores.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtProcurarUtilizadores.BackColor = System.Drawing.Color.White
        Me.TxtProcurarUtilizadores.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtProcurarUtilizadores.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtProcurarUtilizadores.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtProcurarUtilizadores.Location = New System.Drawing.Point(348, 30)
        Me.TxtProcurarUtilizadores.Name = "TxtProcurarUtilizadores"
        Me.TxtProcurarUtilizadores.Size = New System.Drawing.Size(97, 15)
        Me.TxtProcurarUtilizadores.TabIndex = 94
        Me.TxtProcurarUtilizadores.TabStop = False
        Me.TxtProcurarUtilizadores.Text = "Pesquisar"
        '
        'LblIndicacao
        '
        Me.LblIndicacao.AutoSize = True
        Me.LblIndicacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIndicacao.Location = New System.Drawing.Point(21, 36)
        Me.LblIndicacao.Name = "LblIndicacao"
        Me.LblIndicacao.Size = New System.Drawing.Size(212, 15)
        Me.LblIndicacao.TabIndex = 2
        Me.LblIndicacao.Text = "Selecione o utilizador para poder editar"
        '
        'LblTexto
        '
        Me.LblTexto.AutoSize = True
        Me.LblTexto.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTexto.Location = New System.Drawing.Point(21, 20)
        Me.LblTexto.Name = "LblTexto"
        Me.LblTexto.Size = New System.Drawing.Size(150, 20)
        Me.LblTexto.TabIndex = 0
        Me.LblTexto.Text = "Lista de Utilizadores"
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
        Me.RectangleShape7.Location = New System.Drawing.Point(309, 21)
        Me.RectangleShape7.Name = "RectangleShape7"
        Me.RectangleShape7.Size = New System.Drawing.Size(172, 31)
        '
        'PBGravarVermelho
        '
        Me.PBGravarVermelho.BackgroundImage = My.Resources.Resources.Novo_Registo_Vermelho
        Me.PBGravarVermelho.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PBGravarVermelho.Location = New System.Drawing.Point(498, 19)
        Me.PBGravarVermelho.Name = "PBGravarVermelho"
        Me.PBGravarVermelho.Size = New System.Drawing.Size(88, 40)
        Me.PBGravarVermelho.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PBGravarVermelho.TabIndex = 165
        Me.PBGravarVermelho.TabStop = False
        Me.PBGravarVermelho.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel4.Location = New System.Drawing.Point(615, 67)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(22, 475)
        Me.Panel4.TabIndex = 101
        '
        'PnlDireito
        '
        Me.PnlDireito.Controls.Add(Me.Panel5)
        Me.PnlDireito.Controls.Add(Me.Panel2)
        Me.PnlDireito.Controls.Add(Me.Panel8)
        Me.PnlDireito.Controls.Add(Me.PnlSuperiorUsers)
        Me.PnlDireito.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlDireito.Location = New System.Drawing.Point(637, 67)
        Me.PnlDireito.Name = "PnlDireito"
        Me.PnlDireito.Size = New System.Drawing.Size(563, 475)
        Me.PnlDireito.TabIndex = 163
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.Location = New System.Drawing.Point(541, 59)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(22, 392)
        Me.Panel5.TabIndex = 166
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 451)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(563, 24)
        Me.Panel2.TabIndex = 164
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 15)
        Me.Label2.TabIndex = 1
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.Controls.Add(Me.Lbl100x100)
        Me.Panel8.Controls.Add(Me.PBImg)
        Me.Panel8.Controls.Add(Me.LblEscolherFoto)
        Me.Panel8.Controls.Add(Me.PB)
        Me.Panel8.Controls.Add(Me.LblActivo)
        Me.Panel8.Controls.Add(Me.TxtEscolherImagem)
        Me.Panel8.Controls.Add(Me.PBFoto)
        Me.Panel8.Controls.Add(Me.PBEscImg)
        Me.Panel8.Controls.Add(Me.LblImagem)
        Me.Panel8.Controls.Add(Me.ChkAdmin)
        Me.Panel8.Controls.Add(Me.ChkNotAdmin)
        Me.Panel8.Controls.Add(Me.PBMostrarPerfis)
        Me.Panel8.Controls.Add(Me.CmbPerfis)
        Me.Panel8.Controls.Add(Me.LblPerfil)
        Me.Panel8.Controls.Add(Me.PBMostrarIdiomas)
        Me.Panel8.Controls.Add(Me.CmbIdiomas)
        Me.Panel8.Controls.Add(Me.LblPassword)
        Me.Panel8.Controls.Add(Me.TxtPassword)
        Me.Panel8.Controls.Add(Me.TxtNome)
        Me.Panel8.Controls.Add(Me.LblIdioma)
        Me.Panel8.Controls.Add(Me.LblNomeUser)
        Me.Panel8.Controls.Add(Me.LblIndicaCampos)
        Me.Panel8.Controls.Add(Me.ShapeContainer3)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 59)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(563, 416)
        Me.Panel8.TabIndex = 163
        '
        'Lbl100x100
        '
        Me.Lbl100x100.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl100x100.Location = New System.Drawing.Point(18, 343)
        Me.Lbl100x100.Name = "Lbl100x100"
        Me.Lbl100x100.Size = New System.Drawing.Size(84, 16)
        Me.Lbl100x100.TabIndex = 184
        Me.Lbl100x100.Text = "100 x 100 px"
        Me.Lbl100x100.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PBImg
        '
        Me.PBImg.BackColor = System.Drawing.Color.White
        Me.PBImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBImg.ErrorImage = Nothing
        Me.PBImg.Image = My.Resources.Resources.editar_12x12_Dark
        Me.PBImg.Location = New System.Drawing.Point(119, 308)
        Me.PBImg.Name = "PBImg"
        Me.PBImg.Size = New System.Drawing.Size(23, 22)
        Me.PBImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBImg.TabIndex = 183
        Me.PBImg.TabStop = False
        '
        'LblEscolherFoto
        '
        Me.LblEscolherFoto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblEscolherFoto.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEscolherFoto.Location = New System.Drawing.Point(142, 310)
        Me.LblEscolherFoto.Name = "LblEscolherFoto"
        Me.LblEscolherFoto.Size = New System.Drawing.Size(102, 19)
        Me.LblEscolherFoto.TabIndex = 182
        Me.LblEscolherFoto.Text = "ESCOLHER FOTO"
        Me.LblEscolherFoto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PB
        '
        Me.PB.BackColor = System.Drawing.Color.White
        Me.PB.BackgroundImage = CType(resources.GetObject("PB.BackgroundImage"), System.Drawing.Image)
        Me.PB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB.Location = New System.Drawing.Point(106, 302)
        Me.PB.Name = "PB"
        Me.PB.Size = New System.Drawing.Size(150, 40)
        Me.PB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB.TabIndex = 181
        Me.PB.TabStop = False
        '
        'LblActivo
        '
        Me.LblActivo.AutoSize = True
        Me.LblActivo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblActivo.Location = New System.Drawing.Point(393, 68)
        Me.LblActivo.Name = "LblActivo"
        Me.LblActivo.Size = New System.Drawing.Size(38, 13)
        Me.LblActivo.TabIndex = 180
        Me.LblActivo.Text = "Activo"
        Me.LblActivo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtEscolherImagem
        '
        Me.TxtEscolherImagem.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtEscolherImagem.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtEscolherImagem.Enabled = False
        Me.TxtEscolherImagem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEscolherImagem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtEscolherImagem.Location = New System.Drawing.Point(421, 357)
        Me.TxtEscolherImagem.Multiline = True
        Me.TxtEscolherImagem.Name = "TxtEscolherImagem"
        Me.TxtEscolherImagem.Size = New System.Drawing.Size(102, 19)
        Me.TxtEscolherImagem.TabIndex = 179
        Me.TxtEscolherImagem.Text = "Escolher Imagem"
        Me.TxtEscolherImagem.Visible = False
        '
        'PBFoto
        '
        Me.PBFoto.BackColor = System.Drawing.Color.White
        Me.PBFoto.ErrorImage = Nothing
        Me.PBFoto.Image = My.Resources.Resources.UserSemFotoBlack
        Me.PBFoto.Location = New System.Drawing.Point(19, 261)
        Me.PBFoto.Name = "PBFoto"
        Me.PBFoto.Size = New System.Drawing.Size(80, 80)
        Me.PBFoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBFoto.TabIndex = 178
        Me.PBFoto.TabStop = False
        '
        'PBEscImg
        '
        Me.PBEscImg.BackColor = System.Drawing.Color.White
        Me.PBEscImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBEscImg.ErrorImage = Nothing
        Me.PBEscImg.Image = My.Resources.Resources.folder_16x16_Dark
        Me.PBEscImg.Location = New System.Drawing.Point(372, 343)
        Me.PBEscImg.Name = "PBEscImg"
        Me.PBEscImg.Size = New System.Drawing.Size(40, 33)
        Me.PBEscImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBEscImg.TabIndex = 177
        Me.PBEscImg.TabStop = False
        Me.PBEscImg.Visible = False
        '
        'LblImagem
        '
        Me.LblImagem.AutoSize = True
        Me.LblImagem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblImagem.Location = New System.Drawing.Point(12, 236)
        Me.LblImagem.Name = "LblImagem"
        Me.LblImagem.Size = New System.Drawing.Size(108, 15)
        Me.LblImagem.TabIndex = 176
        Me.LblImagem.Text = "Editar foto de perfil"
        '
        'ChkAdmin
        '
        Me.ChkAdmin.BackColor = System.Drawing.Color.White
        Me.ChkAdmin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChkAdmin.ErrorImage = Nothing
        Me.ChkAdmin.Image = My.Resources.Resources.switch_on_24x24
        Me.ChkAdmin.Location = New System.Drawing.Point(354, 64)
        Me.ChkAdmin.Name = "ChkAdmin"
        Me.ChkAdmin.Size = New System.Drawing.Size(37, 20)
        Me.ChkAdmin.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.ChkAdmin.TabIndex = 175
        Me.ChkAdmin.TabStop = False
        Me.ChkAdmin.Visible = False
        '
        'ChkNotAdmin
        '
        Me.ChkNotAdmin.BackColor = System.Drawing.Color.White
        Me.ChkNotAdmin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChkNotAdmin.ErrorImage = Nothing
        Me.ChkNotAdmin.Image = My.Resources.Resources.switch_off_24x24_Grey
        Me.ChkNotAdmin.Location = New System.Drawing.Point(354, 64)
        Me.ChkNotAdmin.Name = "ChkNotAdmin"
        Me.ChkNotAdmin.Size = New System.Drawing.Size(37, 20)
        Me.ChkNotAdmin.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.ChkNotAdmin.TabIndex = 174
        Me.ChkNotAdmin.TabStop = False
        '
        'PBMostrarPerfis
        '
        Me.PBMostrarPerfis.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMostrarPerfis.Image = My.Resources.Resources.baixo_10x10
        Me.PBMostrarPerfis.Location = New System.Drawing.Point(373, 194)
        Me.PBMostrarPerfis.Name = "PBMostrarPerfis"
        Me.PBMostrarPerfis.Size = New System.Drawing.Size(22, 23)
        Me.PBMostrarPerfis.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMostrarPerfis.TabIndex = 111
        Me.PBMostrarPerfis.TabStop = False
        '
        'CmbPerfis
        '
        Me.CmbPerfis.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbPerfis.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbPerfis.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbPerfis.Location = New System.Drawing.Point(221, 194)
        Me.CmbPerfis.Name = "CmbPerfis"
        Me.CmbPerfis.Size = New System.Drawing.Size(176, 23)
        Me.CmbPerfis.TabIndex = 110
        Me.CmbPerfis.Tag = ""
        '
        'LblPerfil
        '
        Me.LblPerfil.AutoSize = True
        Me.LblPerfil.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPerfil.Location = New System.Drawing.Point(215, 171)
        Me.LblPerfil.Name = "LblPerfil"
        Me.LblPerfil.Size = New System.Drawing.Size(33, 13)
        Me.LblPerfil.TabIndex = 109
        Me.LblPerfil.Text = "Perfil"
        Me.LblPerfil.Visible = False
        '
        'PBMostrarIdiomas
        '
        Me.PBMostrarIdiomas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMostrarIdiomas.Image = My.Resources.Resources.baixo_10x10
        Me.PBMostrarIdiomas.Location = New System.Drawing.Point(176, 194)
        Me.PBMostrarIdiomas.Name = "PBMostrarIdiomas"
        Me.PBMostrarIdiomas.Size = New System.Drawing.Size(22, 23)
        Me.PBMostrarIdiomas.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMostrarIdiomas.TabIndex = 108
        Me.PBMostrarIdiomas.TabStop = False
        '
        'CmbIdiomas
        '
        Me.CmbIdiomas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbIdiomas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbIdiomas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbIdiomas.Location = New System.Drawing.Point(22, 194)
        Me.CmbIdiomas.Name = "CmbIdiomas"
        Me.CmbIdiomas.Size = New System.Drawing.Size(176, 23)
        Me.CmbIdiomas.TabIndex = 107
        Me.CmbIdiomas.Tag = ""
        '
        'LblPassword
        '
        Me.LblPassword.AutoSize = True
        Me.LblPassword.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPassword.Location = New System.Drawing.Point(12, 99)
        Me.LblPassword.Name = "LblPassword"
        Me.LblPassword.Size = New System.Drawing.Size(56, 13)
        Me.LblPassword.TabIndex = 106
        Me.LblPassword.Text = "Password"
        '
        'TxtPassword
        '
        Me.TxtPassword.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtPassword.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtPassword.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPassword.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtPassword.Location = New System.Drawing.Point(21, 124)
        Me.TxtPassword.MaxLength = 30
        Me.TxtPassword.Name = "TxtPassword"
        Me.TxtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtPassword.Size = New System.Drawing.Size(165, 16)
        Me.TxtPassword.TabIndex = 105
        '
        'TxtNome
        '
        Me.TxtNome.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtNome.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtNome.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNome.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtNome.Location = New System.Drawing.Point(19, 68)
        Me.TxtNome.MaxLength = 30
        Me.TxtNome.Name = "TxtNome"
        Me.TxtNome.Size = New System.Drawing.Size(326, 16)
        Me.TxtNome.TabIndex = 100
        '
        'LblIdioma
        '
        Me.LblIdioma.AutoSize = True
        Me.LblIdioma.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIdioma.Location = New System.Drawing.Point(19, 171)
        Me.LblIdioma.Name = "LblIdioma"
        Me.LblIdioma.Size = New System.Drawing.Size(42, 13)
        Me.LblIdioma.TabIndex = 6
        Me.LblIdioma.Text = "Idioma"
        '
        'LblNomeUser
        '
        Me.LblNomeUser.AutoSize = True
        Me.LblNomeUser.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomeUser.Location = New System.Drawing.Point(11, 42)
        Me.LblNomeUser.Name = "LblNomeUser"
        Me.LblNomeUser.Size = New System.Drawing.Size(37, 13)
        Me.LblNomeUser.TabIndex = 5
        Me.LblNomeUser.Text = "Nome"
        '
        'LblIndicaCampos
        '
        Me.LblIndicaCampos.AutoSize = True
        Me.LblIndicaCampos.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIndicaCampos.Location = New System.Drawing.Point(7, 12)
        Me.LblIndicaCampos.Name = "LblIndicaCampos"
        Me.LblIndicaCampos.Size = New System.Drawing.Size(375, 17)
        Me.LblIndicaCampos.TabIndex = 3
        Me.LblIndicaCampos.Text = "Preencha os campos que se seguem para editar o utilizador"
        Me.LblIndicaCampos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSEscolherFoto, Me.RSFoto, Me.RectangleShape5, Me.RectangleShape4, Me.RectangleShape1, Me.RectangleShape2, Me.RSNome2, Me.RSNome})
        Me.ShapeContainer3.Size = New System.Drawing.Size(563, 416)
        Me.ShapeContainer3.TabIndex = 4
        Me.ShapeContainer3.TabStop = False
        '
        'RSEscolherFoto
        '
        Me.RSEscolherFoto.BorderColor = System.Drawing.Color.White
        Me.RSEscolherFoto.CornerRadius = 3
        Me.RSEscolherFoto.Location = New System.Drawing.Point(112, 306)
        Me.RSEscolherFoto.Name = "RSEscolherFoto"
        Me.RSEscolherFoto.Size = New System.Drawing.Size(138, 31)
        Me.RSEscolherFoto.Visible = False
        '
        'RSFoto
        '
        Me.RSFoto.BackColor = System.Drawing.Color.White
        Me.RSFoto.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSFoto.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSFoto.CornerRadius = 5
        Me.RSFoto.Location = New System.Drawing.Point(15, 258)
        Me.RSFoto.Name = "RSFoto"
        Me.RSFoto.Size = New System.Drawing.Size(87, 84)
        '
        'RectangleShape5
        '
        Me.RectangleShape5.BackColor = System.Drawing.Color.White
        Me.RectangleShape5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape5.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape5.CornerRadius = 5
        Me.RectangleShape5.Location = New System.Drawing.Point(215, 189)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(186, 31)
        Me.RectangleShape5.Visible = False
        '
        'RectangleShape4
        '
        Me.RectangleShape4.BackColor = System.Drawing.Color.White
        Me.RectangleShape4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape4.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape4.CornerRadius = 5
        Me.RectangleShape4.Location = New System.Drawing.Point(16, 188)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(186, 31)
        Me.RectangleShape4.Visible = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.Color.White
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape1.CornerRadius = 5
        Me.RectangleShape1.Location = New System.Drawing.Point(15, 116)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(177, 31)
        Me.RectangleShape1.Visible = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RectangleShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape2.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RectangleShape2.CornerRadius = 1
        Me.RectangleShape2.Location = New System.Drawing.Point(15, 117)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(177, 31)
        '
        'RSNome2
        '
        Me.RSNome2.BackColor = System.Drawing.Color.White
        Me.RSNome2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSNome2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSNome2.CornerRadius = 5
        Me.RSNome2.Location = New System.Drawing.Point(14, 59)
        Me.RSNome2.Name = "RSNome2"
        Me.RSNome2.Size = New System.Drawing.Size(336, 31)
        Me.RSNome2.Visible = False
        '
        'RSNome
        '
        Me.RSNome.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSNome.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSNome.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSNome.CornerRadius = 1
        Me.RSNome.Location = New System.Drawing.Point(14, 59)
        Me.RSNome.Name = "RSNome"
        Me.RSNome.Size = New System.Drawing.Size(339, 31)
        '
        'PnlSuperiorUsers
        '
        Me.PnlSuperiorUsers.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.PnlSuperiorUsers.Controls.Add(Me.PBCancela)
        Me.PnlSuperiorUsers.Controls.Add(Me.LblCancela)
        Me.PnlSuperiorUsers.Controls.Add(Me.Panel7)
        Me.PnlSuperiorUsers.Controls.Add(Me.LblGravar)
        Me.PnlSuperiorUsers.Controls.Add(Me.PBGrava)
        Me.PnlSuperiorUsers.Controls.Add(Me.LblUserEsq)
        Me.PnlSuperiorUsers.Controls.Add(Me.ShapeContainer1)
        Me.PnlSuperiorUsers.Controls.Add(Me.PBAllEmpresas)
        Me.PnlSuperiorUsers.Controls.Add(Me.PictureBox1)
        Me.PnlSuperiorUsers.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperiorUsers.Location = New System.Drawing.Point(0, 0)
        Me.PnlSuperiorUsers.Name = "PnlSuperiorUsers"
        Me.PnlSuperiorUsers.Size = New System.Drawing.Size(563, 59)
        Me.PnlSuperiorUsers.TabIndex = 162
        '
        'PBCancela
        '
        Me.PBCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBCancela.BackColor = System.Drawing.Color.White
        Me.PBCancela.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBCancela.ErrorImage = Nothing
        Me.PBCancela.Image = My.Resources.Resources.cancelar_12x12
        Me.PBCancela.Location = New System.Drawing.Point(321, 18)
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
        Me.LblCancela.Location = New System.Drawing.Point(345, 18)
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
        Me.Panel7.Location = New System.Drawing.Point(541, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(22, 59)
        Me.Panel7.TabIndex = 172
        '
        'LblGravar
        '
        Me.LblGravar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblGravar.BackColor = System.Drawing.Color.White
        Me.LblGravar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblGravar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblGravar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.LblGravar.Location = New System.Drawing.Point(450, 18)
        Me.LblGravar.Name = "LblGravar"
        Me.LblGravar.Size = New System.Drawing.Size(73, 19)
        Me.LblGravar.TabIndex = 165
        Me.LblGravar.Text = "GRAVAR"
        Me.LblGravar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblGravar.Visible = False
        '
        'PBGrava
        '
        Me.PBGrava.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBGrava.BackColor = System.Drawing.Color.White
        Me.PBGrava.ErrorImage = Nothing
        Me.PBGrava.Image = My.Resources.Resources.gravar_16x16
        Me.PBGrava.Location = New System.Drawing.Point(430, 17)
        Me.PBGrava.Name = "PBGrava"
        Me.PBGrava.Size = New System.Drawing.Size(20, 20)
        Me.PBGrava.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBGrava.TabIndex = 171
        Me.PBGrava.TabStop = False
        Me.PBGrava.Visible = False
        '
        'LblUserEsq
        '
        Me.LblUserEsq.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.LblUserEsq.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUserEsq.ForeColor = System.Drawing.Color.White
        Me.LblUserEsq.Location = New System.Drawing.Point(6, 15)
        Me.LblUserEsq.Name = "LblUserEsq"
        Me.LblUserEsq.Size = New System.Drawing.Size(218, 22)
        Me.LblUserEsq.TabIndex = 100
        Me.LblUserEsq.Text = "Utilizador"
        Me.LblUserEsq.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSCancelar, Me.RSGravar})
        Me.ShapeContainer1.Size = New System.Drawing.Size(563, 59)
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
        Me.RSCancelar.Location = New System.Drawing.Point(317, 9)
        Me.RSCancelar.Name = "RSCancelar"
        Me.RSCancelar.Size = New System.Drawing.Size(103, 35)
        Me.RSCancelar.Visible = False
        '
        'RSGravar
        '
        Me.RSGravar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSGravar.BackColor = System.Drawing.Color.White
        Me.RSGravar.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSGravar.BorderColor = System.Drawing.Color.White
        Me.RSGravar.CornerRadius = 4
        Me.RSGravar.Location = New System.Drawing.Point(426, 9)
        Me.RSGravar.Name = "RSGravar"
        Me.RSGravar.Size = New System.Drawing.Size(101, 35)
        Me.RSGravar.Visible = False
        '
        'PBAllEmpresas
        '
        Me.PBAllEmpresas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBAllEmpresas.BackColor = System.Drawing.Color.White
        Me.PBAllEmpresas.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBAllEmpresas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBAllEmpresas.Location = New System.Drawing.Point(426, 9)
        Me.PBAllEmpresas.Name = "PBAllEmpresas"
        Me.PBAllEmpresas.Size = New System.Drawing.Size(101, 35)
        Me.PBAllEmpresas.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBAllEmpresas.TabIndex = 205
        Me.PBAllEmpresas.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Location = New System.Drawing.Point(317, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(103, 35)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 206
        Me.PictureBox1.TabStop = False
        '
        'OpenFileDialogFoto
        '
        Me.OpenFileDialogFoto.FileName = "OpenFileDialog1"
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.DataPropertyName = "TipoOp"
        Me.DataGridViewImageColumn1.HeaderText = "TipoOp"
        Me.DataGridViewImageColumn1.Image = My.Resources.Resources.receber_16x16
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewImageColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DataGridViewImageColumn2
        '
        Me.DataGridViewImageColumn2.DataPropertyName = "ActivoOP"
        Me.DataGridViewImageColumn2.HeaderText = "ActivoOP"
        Me.DataGridViewImageColumn2.Image = My.Resources.Resources.menu_abrir_24x24
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewImageColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DataGridViewImageColumn3
        '
        Me.DataGridViewImageColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewImageColumn3.FillWeight = 200.0!
        Me.DataGridViewImageColumn3.HeaderText = "Column1"
        Me.DataGridViewImageColumn3.Image = My.Resources.Resources.eliminar_12x12_Dark
        Me.DataGridViewImageColumn3.Name = "DataGridViewImageColumn3"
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
        Me.PnlMsg.Location = New System.Drawing.Point(330, 216)
        Me.PnlMsg.Name = "PnlMsg"
        Me.PnlMsg.Size = New System.Drawing.Size(403, 188)
        Me.PnlMsg.TabIndex = 169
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
        Me.ShapeContainer6.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape6, Me.RSBorderForm, Me.RectangleShape8})
        Me.ShapeContainer6.Size = New System.Drawing.Size(403, 188)
        Me.ShapeContainer6.TabIndex = 209
        Me.ShapeContainer6.TabStop = False
        '
        'RectangleShape6
        '
        Me.RectangleShape6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RectangleShape6.Location = New System.Drawing.Point(1, 30)
        Me.RectangleShape6.Name = "RectangleShape3"
        Me.RectangleShape6.Size = New System.Drawing.Size(400, 0)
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
        'RectangleShape8
        '
        Me.RectangleShape8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RectangleShape8.Location = New System.Drawing.Point(1, 30)
        Me.RectangleShape8.Name = "RectangleShape2"
        Me.RectangleShape8.Size = New System.Drawing.Size(397, 0)
        '
        'FrmUtilizadoresV2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1200, 600)
        Me.Controls.Add(Me.PnlMsg)
        Me.Controls.Add(Me.PnlDireito)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.PnlEsqPrincipal)
        Me.Controls.Add(Me.PnlSuperiorBlack)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.PnlSuperior)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmUtilizadoresV2"
        Me.Text = "FrmUtilizadoresV2"
        Me.PnlSuperior.ResumeLayout(False)
        Me.PnlSuperiorBlack.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEsqPrincipal.ResumeLayout(False)
        Me.PnlEsquerdo.ResumeLayout(False)
        CType(Me.DGVUtilizadores, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.PBGravarBranco, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PBDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBApagarPesquisa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBLupa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGravarVermelho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlDireito.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.PBImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBFoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEscImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkAdmin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkNotAdmin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMostrarPerfis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMostrarIdiomas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlSuperiorUsers.ResumeLayout(False)
        CType(Me.PBCancela, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGrava, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBAllEmpresas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlMsg.ResumeLayout(False)
        CType(Me.PBClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBNao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
