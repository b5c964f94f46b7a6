Partial Class FrmImportarArtigos
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmImportarArtigos))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PnlSuperior = New System.Windows.Forms.Panel()
        Me.LblNome = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PnlSuperiorBlack = New System.Windows.Forms.Panel()
        Me.LblCountImp = New System.Windows.Forms.Label()
        Me.LblImportarFicheiro = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PBImportar = New System.Windows.Forms.PictureBox()
        Me.LblImportar = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.LblCancelar = New System.Windows.Forms.Label()
        Me.PBCancelar = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSImportarVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSReceberVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCancelarVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PBImportarNormal = New System.Windows.Forms.PictureBox()
        Me.LblContador = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.PnlCima = New System.Windows.Forms.Panel()
        Me.ChkAuto = New System.Windows.Forms.CheckBox()
        Me.LblIndicatempo = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblContadorDesi = New System.Windows.Forms.Label()
        Me.PBOpenFile = New System.Windows.Forms.PictureBox()
        Me.LblSeparador = New System.Windows.Forms.Label()
        Me.LblCarregarFicheiro = New System.Windows.Forms.Label()
        Me.PBCarregarFicheiro = New System.Windows.Forms.PictureBox()
        Me.LblSelectFile = New System.Windows.Forms.Label()
        Me.LblSelecionarFicheiro = New System.Windows.Forms.Label()
        Me.TxtSeparador = New System.Windows.Forms.TextBox()
        Me.LblExemplo = New System.Windows.Forms.Label()
        Me.LblSelectSeparador = New System.Windows.Forms.Label()
        Me.LblTexto = New System.Windows.Forms.Label()
        Me.LblIndicacao = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSTarefa = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCarregarFicheiro = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSBorder2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSBorder = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlMeio = New System.Windows.Forms.Panel()
        Me.PBMostrarColuna16 = New System.Windows.Forms.PictureBox()
        Me.PBMostrarColuna15 = New System.Windows.Forms.PictureBox()
        Me.PBMostrarColuna14 = New System.Windows.Forms.PictureBox()
        Me.PBMostrarColuna13 = New System.Windows.Forms.PictureBox()
        Me.PBMostrarColuna12 = New System.Windows.Forms.PictureBox()
        Me.PBMostrarColuna11 = New System.Windows.Forms.PictureBox()
        Me.PBMostrarColuna10 = New System.Windows.Forms.PictureBox()
        Me.PBMostrarColuna9 = New System.Windows.Forms.PictureBox()
        Me.PBRedefinir = New System.Windows.Forms.PictureBox()
        Me.LblRedefenir = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PBMaxDireita = New System.Windows.Forms.PictureBox()
        Me.PBEsquerda18 = New System.Windows.Forms.PictureBox()
        Me.PBEsquerda9 = New System.Windows.Forms.PictureBox()
        Me.PBMostrarColuna8 = New System.Windows.Forms.PictureBox()
        Me.CmbColuna8 = New System.Windows.Forms.ComboBox()
        Me.LblColuna8 = New System.Windows.Forms.Label()
        Me.LblColuna7 = New System.Windows.Forms.Label()
        Me.PBMostrarColuna7 = New System.Windows.Forms.PictureBox()
        Me.CmbColuna7 = New System.Windows.Forms.ComboBox()
        Me.LblColunas = New System.Windows.Forms.Label()
        Me.TxtNumeros = New System.Windows.Forms.TextBox()
        Me.PBDireita26 = New System.Windows.Forms.PictureBox()
        Me.PBEsquerdaPrimeira = New System.Windows.Forms.PictureBox()
        Me.PBDireita17 = New System.Windows.Forms.PictureBox()
        Me.PBEsquerda0 = New System.Windows.Forms.PictureBox()
        Me.PBMostrarColuna6 = New System.Windows.Forms.PictureBox()
        Me.CmbColuna6 = New System.Windows.Forms.ComboBox()
        Me.LblColuna6 = New System.Windows.Forms.Label()
        Me.PBMostrarColuna5 = New System.Windows.Forms.PictureBox()
        Me.CmbColuna5 = New System.Windows.Forms.ComboBox()
        Me.LblColuna5 = New System.Windows.Forms.Label()
        Me.LblColuna4 = New System.Windows.Forms.Label()
        Me.PBMostrarColuna4 = New System.Windows.Forms.PictureBox()
        Me.CmbColuna4 = New System.Windows.Forms.ComboBox()
        Me.PBMostrarColuna3 = New System.Windows.Forms.PictureBox()
        Me.CmbColuna3 = New System.Windows.Forms.ComboBox()
        Me.LblColuna3 = New System.Windows.Forms.Label()
        Me.PBMostrarColuna2 = New System.Windows.Forms.PictureBox()
        Me.CmbColuna2 = New System.Windows.Forms.ComboBox()
        Me.LblColuna2 = New System.Windows.Forms.Label()
        Me.PBMostrarColuna1 = New System.Windows.Forms.PictureBox()
        Me.CmbColuna1 = New System.Windows.Forms.ComboBox()
        Me.LblColuna1 = New System.Windows.Forms.Label()
        Me.LblParameterizar = New System.Windows.Forms.Label()
        Me.LblDefinicao = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSColuna5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSColuna4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSColuna3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSColuna2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSColuna1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.CmbColuna9 = New System.Windows.Forms.ComboBox()
        Me.CmbColuna16 = New System.Windows.Forms.ComboBox()
        Me.CmbColuna15 = New System.Windows.Forms.ComboBox()
        Me.CmbColuna14 = New System.Windows.Forms.ComboBox()
        Me.CmbColuna13 = New System.Windows.Forms.ComboBox()
        Me.CmbColuna12 = New System.Windows.Forms.ComboBox()
        Me.CmbColuna11 = New System.Windows.Forms.ComboBox()
        Me.CmbColuna10 = New System.Windows.Forms.ComboBox()
        Me.TTInfo = New System.Windows.Forms.ToolTip(Me.components)
        Me.TimerPopUps = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.TimerDemo = New System.Windows.Forms.Timer(Me.components)
        Me.TmrCountDown = New System.Windows.Forms.Timer(Me.components)
        Me.PnlTempo = New System.Windows.Forms.Panel()
        Me.Lbl6 = New System.Windows.Forms.Label()
        Me.Lbl5 = New System.Windows.Forms.Label()
        Me.Lbl4 = New System.Windows.Forms.Label()
        Me.Lbl2 = New System.Windows.Forms.Label()
        Me.Lbl1 = New System.Windows.Forms.Label()
        Me.Lbl3 = New System.Windows.Forms.Label()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Preco1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Unidade = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IVA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Familia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Designacao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Codigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGVArtigos = New System.Windows.Forms.DataGridView()
        Me.PBChkVer = New System.Windows.Forms.PictureBox()
        Me.PnlSuperior.SuspendLayout()
        Me.PnlSuperiorBlack.SuspendLayout()
        CType(Me.PBImportar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBImportarNormal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlCima.SuspendLayout()
        CType(Me.PBOpenFile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBCarregarFicheiro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlMeio.SuspendLayout()
        CType(Me.PBMostrarColuna16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMostrarColuna15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMostrarColuna14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMostrarColuna13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMostrarColuna12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMostrarColuna11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMostrarColuna10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMostrarColuna9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRedefinir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMaxDireita, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEsquerda18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEsquerda9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMostrarColuna8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMostrarColuna7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBDireita26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEsquerdaPrimeira, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBDireita17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEsquerda0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMostrarColuna6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMostrarColuna5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMostrarColuna4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMostrarColuna3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMostrarColuna2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMostrarColuna1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlTempo.SuspendLayout()
        CType(Me.DGVArtigos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBChkVer, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PnlSuperior.TabIndex = 104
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
        Me.LblNome.Text = "IMPORTAR"
        Me.LblNome.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(0, 41)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(15, 559)
        Me.Panel3.TabIndex = 105
        '
        'PnlSuperiorBlack
        '
        Me.PnlSuperiorBlack.BackColor = System.Drawing.Color.White
        Me.PnlSuperiorBlack.Controls.Add(Me.LblCountImp)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblImportarFicheiro)
        Me.PnlSuperiorBlack.Controls.Add(Me.Panel1)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBImportar)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblImportar)
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox4)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblCancelar)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBCancelar)
        Me.PnlSuperiorBlack.Controls.Add(Me.ShapeContainer5)
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox1)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBImportarNormal)
        Me.PnlSuperiorBlack.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlSuperiorBlack.Location = New System.Drawing.Point(15, 542)
        Me.PnlSuperiorBlack.Name = "PnlSuperiorBlack"
        Me.PnlSuperiorBlack.Size = New System.Drawing.Size(1185, 58)
        Me.PnlSuperiorBlack.TabIndex = 106
        '
        'LblCountImp
        '
        Me.LblCountImp.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCountImp.Location = New System.Drawing.Point(840, 10)
        Me.LblCountImp.Name = "LblCountImp"
        Me.LblCountImp.Size = New System.Drawing.Size(78, 39)
        Me.LblCountImp.TabIndex = 204
        Me.LblCountImp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblCountImp.Visible = False
        '
        'LblImportarFicheiro
        '
        Me.LblImportarFicheiro.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblImportarFicheiro.Location = New System.Drawing.Point(156, 10)
        Me.LblImportarFicheiro.Name = "LblImportarFicheiro"
        Me.LblImportarFicheiro.Size = New System.Drawing.Size(678, 39)
        Me.LblImportarFicheiro.TabIndex = 203
        Me.LblImportarFicheiro.Text = "Aguarde"
        Me.LblImportarFicheiro.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblImportarFicheiro.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(1170, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(15, 58)
        Me.Panel1.TabIndex = 199
        '
        'PBImportar
        '
        Me.PBImportar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBImportar.BackColor = System.Drawing.Color.White
        Me.PBImportar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBImportar.ErrorImage = Nothing
        Me.PBImportar.Image = My.Resources.Resources.importar_16x16
        Me.PBImportar.Location = New System.Drawing.Point(1021, 17)
        Me.PBImportar.Name = "PBImportar"
        Me.PBImportar.Size = New System.Drawing.Size(26, 20)
        Me.PBImportar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBImportar.TabIndex = 178
        Me.PBImportar.TabStop = False
        Me.PBImportar.Visible = False
        '
        'LblImportar
        '
        Me.LblImportar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblImportar.BackColor = System.Drawing.Color.White
        Me.LblImportar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblImportar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblImportar.ForeColor = System.Drawing.Color.Black
        Me.LblImportar.Location = New System.Drawing.Point(1053, 17)
        Me.LblImportar.Name = "LblImportar"
        Me.LblImportar.Size = New System.Drawing.Size(96, 20)
        Me.LblImportar.TabIndex = 177
        Me.LblImportar.Text = "IMPORTAR"
        Me.LblImportar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblImportar.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.ErrorImage = Nothing
        Me.PictureBox4.Image = My.Resources.Resources.voltar_1_16x16
        Me.PictureBox4.Location = New System.Drawing.Point(37, 17)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox4.TabIndex = 172
        Me.PictureBox4.TabStop = False
        '
        'LblCancelar
        '
        Me.LblCancelar.BackColor = System.Drawing.Color.White
        Me.LblCancelar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblCancelar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCancelar.ForeColor = System.Drawing.Color.Black
        Me.LblCancelar.Location = New System.Drawing.Point(51, 17)
        Me.LblCancelar.Name = "LblCancelar"
        Me.LblCancelar.Size = New System.Drawing.Size(82, 19)
        Me.LblCancelar.TabIndex = 165
        Me.LblCancelar.Text = "VOLTAR"
        Me.LblCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PBCancelar
        '
        Me.PBCancelar.BackColor = System.Drawing.Color.White
        Me.PBCancelar.BackgroundImage = CType(resources.GetObject("PBCancelar.BackgroundImage"), System.Drawing.Image)
        Me.PBCancelar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBCancelar.Location = New System.Drawing.Point(22, 6)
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
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSImportarVer, Me.RSReceberVer, Me.RSCancelarVer})
        Me.ShapeContainer5.Size = New System.Drawing.Size(1185, 58)
        Me.ShapeContainer5.TabIndex = 175
        Me.ShapeContainer5.TabStop = False
        '
        'RSImportarVer
        '
        Me.RSImportarVer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSImportarVer.BorderColor = System.Drawing.Color.White
        Me.RSImportarVer.CornerRadius = 3
        Me.RSImportarVer.Location = New System.Drawing.Point(1012, 12)
        Me.RSImportarVer.Name = "RSImportarVer"
        Me.RSImportarVer.Size = New System.Drawing.Size(140, 32)
        Me.RSImportarVer.Visible = False
        '
        'RSReceberVer
        '
        Me.RSReceberVer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSReceberVer.BorderColor = System.Drawing.Color.White
        Me.RSReceberVer.CornerRadius = 3
        Me.RSReceberVer.Location = New System.Drawing.Point(1055, 12)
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
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Location = New System.Drawing.Point(22, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(118, 44)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 200
        Me.PictureBox1.TabStop = False
        '
        'PBImportarNormal
        '
        Me.PBImportarNormal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBImportarNormal.BackColor = System.Drawing.Color.White
        Me.PBImportarNormal.BackgroundImage = CType(resources.GetObject("PBImportarNormal.BackgroundImage"), System.Drawing.Image)
        Me.PBImportarNormal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PBImportarNormal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBImportarNormal.Location = New System.Drawing.Point(1006, 7)
        Me.PBImportarNormal.Name = "PBImportarNormal"
        Me.PBImportarNormal.Size = New System.Drawing.Size(153, 44)
        Me.PBImportarNormal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBImportarNormal.TabIndex = 201
        Me.PBImportarNormal.TabStop = False
        Me.PBImportarNormal.Visible = False
        '
        'LblContador
        '
        Me.LblContador.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblContador.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblContador.Location = New System.Drawing.Point(1092, 26)
        Me.LblContador.Name = "LblContador"
        Me.LblContador.Size = New System.Drawing.Size(69, 20)
        Me.LblContador.TabIndex = 203
        Me.LblContador.Text = "Aguarde"
        Me.LblContador.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblContador.Visible = False
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel13.Location = New System.Drawing.Point(1185, 41)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(15, 501)
        Me.Panel13.TabIndex = 198
        '
        'PnlCima
        '
        Me.PnlCima.BackColor = System.Drawing.Color.White
        Me.PnlCima.Controls.Add(Me.PBChkVer)
        Me.PnlCima.Controls.Add(Me.ChkAuto)
        Me.PnlCima.Controls.Add(Me.LblIndicatempo)
        Me.PnlCima.Controls.Add(Me.Label1)
        Me.PnlCima.Controls.Add(Me.LblContadorDesi)
        Me.PnlCima.Controls.Add(Me.LblContador)
        Me.PnlCima.Controls.Add(Me.PBOpenFile)
        Me.PnlCima.Controls.Add(Me.LblSeparador)
        Me.PnlCima.Controls.Add(Me.LblCarregarFicheiro)
        Me.PnlCima.Controls.Add(Me.PBCarregarFicheiro)
        Me.PnlCima.Controls.Add(Me.LblSelectFile)
        Me.PnlCima.Controls.Add(Me.LblSelecionarFicheiro)
        Me.PnlCima.Controls.Add(Me.TxtSeparador)
        Me.PnlCima.Controls.Add(Me.LblExemplo)
        Me.PnlCima.Controls.Add(Me.LblSelectSeparador)
        Me.PnlCima.Controls.Add(Me.LblTexto)
        Me.PnlCima.Controls.Add(Me.LblIndicacao)
        Me.PnlCima.Controls.Add(Me.ShapeContainer2)
        Me.PnlCima.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlCima.Location = New System.Drawing.Point(15, 41)
        Me.PnlCima.Name = "PnlCima"
        Me.PnlCima.Size = New System.Drawing.Size(1170, 127)
        Me.PnlCima.TabIndex = 199
        '
        'ChkAuto
        '
        Me.ChkAuto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChkAuto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChkAuto.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkAuto.Location = New System.Drawing.Point(1010, 84)
        Me.ChkAuto.Name = "ChkAuto"
        Me.ChkAuto.Size = New System.Drawing.Size(137, 19)
        Me.ChkAuto.TabIndex = 257
        Me.ChkAuto.TabStop = False
        Me.ChkAuto.Text = "ATIVAR TAREFA"
        Me.ChkAuto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChkAuto.UseVisualStyleBackColor = True
        Me.ChkAuto.Visible = False
        '
        'LblIndicatempo
        '
        Me.LblIndicatempo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblIndicatempo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIndicatempo.ForeColor = System.Drawing.Color.Gray
        Me.LblIndicatempo.Location = New System.Drawing.Point(934, 110)
        Me.LblIndicatempo.Name = "LblIndicatempo"
        Me.LblIndicatempo.Size = New System.Drawing.Size(220, 14)
        Me.LblIndicatempo.TabIndex = 267
        Me.LblIndicatempo.Text = "Minutos"
        Me.LblIndicatempo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblIndicatempo.Visible = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(901, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 16)
        Me.Label1.TabIndex = 265
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'LblContadorDesi
        '
        Me.LblContadorDesi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblContadorDesi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblContadorDesi.Location = New System.Drawing.Point(963, 10)
        Me.LblContadorDesi.Name = "LblContadorDesi"
        Me.LblContadorDesi.Size = New System.Drawing.Size(198, 20)
        Me.LblContadorDesi.TabIndex = 204
        Me.LblContadorDesi.Text = "N.º de Registos carregados"
        Me.LblContadorDesi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblContadorDesi.Visible = False
        '
        'PBOpenFile
        '
        Me.PBOpenFile.BackColor = System.Drawing.Color.Gainsboro
        Me.PBOpenFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBOpenFile.ErrorImage = Nothing
        Me.PBOpenFile.Image = My.Resources.Resources.importar_menu_grey
        Me.PBOpenFile.Location = New System.Drawing.Point(660, 78)
        Me.PBOpenFile.Name = "PBOpenFile"
        Me.PBOpenFile.Size = New System.Drawing.Size(34, 34)
        Me.PBOpenFile.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBOpenFile.TabIndex = 188
        Me.PBOpenFile.TabStop = False
        '
        'LblSeparador
        '
        Me.LblSeparador.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblSeparador.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSeparador.ForeColor = System.Drawing.Color.Silver
        Me.LblSeparador.Location = New System.Drawing.Point(-997, 117)
        Me.LblSeparador.Name = "LblSeparador"
        Me.LblSeparador.Size = New System.Drawing.Size(3099, 15)
        Me.LblSeparador.TabIndex = 196
        Me.LblSeparador.Text = resources.GetString("LblSeparador.Text")
        '
        'LblCarregarFicheiro
        '
        Me.LblCarregarFicheiro.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblCarregarFicheiro.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCarregarFicheiro.ForeColor = System.Drawing.Color.Black
        Me.LblCarregarFicheiro.Location = New System.Drawing.Point(708, 81)
        Me.LblCarregarFicheiro.Name = "LblCarregarFicheiro"
        Me.LblCarregarFicheiro.Size = New System.Drawing.Size(150, 28)
        Me.LblCarregarFicheiro.TabIndex = 195
        Me.LblCarregarFicheiro.Text = "CARREGAR FICHEIRO"
        Me.LblCarregarFicheiro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PBCarregarFicheiro
        '
        Me.PBCarregarFicheiro.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBCarregarFicheiro.Image = CType(resources.GetObject("PBCarregarFicheiro.Image"), System.Drawing.Image)
        Me.PBCarregarFicheiro.Location = New System.Drawing.Point(704, 78)
        Me.PBCarregarFicheiro.Name = "PBCarregarFicheiro"
        Me.PBCarregarFicheiro.Size = New System.Drawing.Size(157, 34)
        Me.PBCarregarFicheiro.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBCarregarFicheiro.TabIndex = 194
        Me.PBCarregarFicheiro.TabStop = False
        '
        'LblSelectFile
        '
        Me.LblSelectFile.BackColor = System.Drawing.Color.White
        Me.LblSelectFile.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSelectFile.ForeColor = System.Drawing.Color.Black
        Me.LblSelectFile.Location = New System.Drawing.Point(290, 83)
        Me.LblSelectFile.Name = "LblSelectFile"
        Me.LblSelectFile.Size = New System.Drawing.Size(363, 23)
        Me.LblSelectFile.TabIndex = 186
        Me.LblSelectFile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblSelecionarFicheiro
        '
        Me.LblSelecionarFicheiro.AutoSize = True
        Me.LblSelecionarFicheiro.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSelecionarFicheiro.ForeColor = System.Drawing.Color.Gray
        Me.LblSelecionarFicheiro.Location = New System.Drawing.Point(284, 60)
        Me.LblSelecionarFicheiro.Name = "LblSelecionarFicheiro"
        Me.LblSelecionarFicheiro.Size = New System.Drawing.Size(102, 13)
        Me.LblSelecionarFicheiro.TabIndex = 185
        Me.LblSelecionarFicheiro.Text = "Selecionar ficheiro"
        '
        'TxtSeparador
        '
        Me.TxtSeparador.BackColor = System.Drawing.Color.White
        Me.TxtSeparador.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtSeparador.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSeparador.Location = New System.Drawing.Point(43, 84)
        Me.TxtSeparador.MaxLength = 1
        Me.TxtSeparador.Name = "TxtSeparador"
        Me.TxtSeparador.Size = New System.Drawing.Size(31, 20)
        Me.TxtSeparador.TabIndex = 184
        Me.TxtSeparador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblExemplo
        '
        Me.LblExemplo.AutoSize = True
        Me.LblExemplo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblExemplo.ForeColor = System.Drawing.Color.Gray
        Me.LblExemplo.Location = New System.Drawing.Point(97, 90)
        Me.LblExemplo.Name = "LblExemplo"
        Me.LblExemplo.Size = New System.Drawing.Size(125, 13)
        Me.LblExemplo.TabIndex = 183
        Me.LblExemplo.Text = "(eg: "";"" ponto e vírgula)"
        '
        'LblSelectSeparador
        '
        Me.LblSelectSeparador.AutoSize = True
        Me.LblSelectSeparador.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSelectSeparador.ForeColor = System.Drawing.Color.Gray
        Me.LblSelectSeparador.Location = New System.Drawing.Point(22, 60)
        Me.LblSelectSeparador.Name = "LblSelectSeparador"
        Me.LblSelectSeparador.Size = New System.Drawing.Size(115, 13)
        Me.LblSelectSeparador.TabIndex = 3
        Me.LblSelectSeparador.Text = "Selecionar separador"
        '
        'LblTexto
        '
        Me.LblTexto.AutoSize = True
        Me.LblTexto.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTexto.Location = New System.Drawing.Point(21, 6)
        Me.LblTexto.Name = "LblTexto"
        Me.LblTexto.Size = New System.Drawing.Size(129, 20)
        Me.LblTexto.TabIndex = 0
        Me.LblTexto.Text = "Importar ficheiro"
        '
        'LblIndicacao
        '
        Me.LblIndicacao.AutoSize = True
        Me.LblIndicacao.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIndicacao.ForeColor = System.Drawing.Color.Gray
        Me.LblIndicacao.Location = New System.Drawing.Point(21, 27)
        Me.LblIndicacao.Name = "LblIndicacao"
        Me.LblIndicacao.Size = New System.Drawing.Size(256, 13)
        Me.LblIndicacao.TabIndex = 2
        Me.LblIndicacao.Text = "Preencha os campos para parametrizar o ficheiro"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSTarefa, Me.RSCarregarFicheiro, Me.RSBorder2, Me.RSBorder})
        Me.ShapeContainer2.Size = New System.Drawing.Size(1170, 127)
        Me.ShapeContainer2.TabIndex = 197
        Me.ShapeContainer2.TabStop = False
        '
        'RSTarefa
        '
        Me.RSTarefa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSTarefa.BackColor = System.Drawing.Color.White
        Me.RSTarefa.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSTarefa.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSTarefa.CornerRadius = 5
        Me.RSTarefa.Location = New System.Drawing.Point(1002, 77)
        Me.RSTarefa.Name = "RSTarefa"
        Me.RSTarefa.Size = New System.Drawing.Size(151, 31)
        Me.RSTarefa.Visible = False
        '
        'RSCarregarFicheiro
        '
        Me.RSCarregarFicheiro.BorderColor = System.Drawing.Color.White
        Me.RSCarregarFicheiro.CornerRadius = 3
        Me.RSCarregarFicheiro.Location = New System.Drawing.Point(703, 78)
        Me.RSCarregarFicheiro.Name = "RSCarregarFicheiro"
        Me.RSCarregarFicheiro.Size = New System.Drawing.Size(159, 32)
        Me.RSCarregarFicheiro.Visible = False
        '
        'RSBorder2
        '
        Me.RSBorder2.BackColor = System.Drawing.Color.White
        Me.RSBorder2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSBorder2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSBorder2.CornerRadius = 5
        Me.RSBorder2.Location = New System.Drawing.Point(285, 78)
        Me.RSBorder2.Name = "RSBorder2"
        Me.RSBorder2.Size = New System.Drawing.Size(408, 33)
        '
        'RSBorder
        '
        Me.RSBorder.BackColor = System.Drawing.Color.White
        Me.RSBorder.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSBorder.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSBorder.CornerRadius = 5
        Me.RSBorder.Location = New System.Drawing.Point(23, 80)
        Me.RSBorder.Name = "RSBorder"
        Me.RSBorder.Size = New System.Drawing.Size(67, 28)
        '
        'PnlMeio
        '
        Me.PnlMeio.BackColor = System.Drawing.Color.White
        Me.PnlMeio.Controls.Add(Me.PBMostrarColuna16)
        Me.PnlMeio.Controls.Add(Me.PBMostrarColuna15)
        Me.PnlMeio.Controls.Add(Me.PBMostrarColuna14)
        Me.PnlMeio.Controls.Add(Me.PBMostrarColuna13)
        Me.PnlMeio.Controls.Add(Me.PBMostrarColuna12)
        Me.PnlMeio.Controls.Add(Me.PBMostrarColuna11)
        Me.PnlMeio.Controls.Add(Me.PBMostrarColuna10)
        Me.PnlMeio.Controls.Add(Me.PBMostrarColuna9)
        Me.PnlMeio.Controls.Add(Me.PBRedefinir)
        Me.PnlMeio.Controls.Add(Me.LblRedefenir)
        Me.PnlMeio.Controls.Add(Me.PictureBox2)
        Me.PnlMeio.Controls.Add(Me.PBMaxDireita)
        Me.PnlMeio.Controls.Add(Me.PBEsquerda18)
        Me.PnlMeio.Controls.Add(Me.PBEsquerda9)
        Me.PnlMeio.Controls.Add(Me.PBMostrarColuna8)
        Me.PnlMeio.Controls.Add(Me.CmbColuna8)
        Me.PnlMeio.Controls.Add(Me.LblColuna8)
        Me.PnlMeio.Controls.Add(Me.LblColuna7)
        Me.PnlMeio.Controls.Add(Me.PBMostrarColuna7)
        Me.PnlMeio.Controls.Add(Me.CmbColuna7)
        Me.PnlMeio.Controls.Add(Me.LblColunas)
        Me.PnlMeio.Controls.Add(Me.TxtNumeros)
        Me.PnlMeio.Controls.Add(Me.PBDireita26)
        Me.PnlMeio.Controls.Add(Me.PBEsquerdaPrimeira)
        Me.PnlMeio.Controls.Add(Me.PBDireita17)
        Me.PnlMeio.Controls.Add(Me.PBEsquerda0)
        Me.PnlMeio.Controls.Add(Me.PBMostrarColuna6)
        Me.PnlMeio.Controls.Add(Me.CmbColuna6)
        Me.PnlMeio.Controls.Add(Me.LblColuna6)
        Me.PnlMeio.Controls.Add(Me.PBMostrarColuna5)
        Me.PnlMeio.Controls.Add(Me.CmbColuna5)
        Me.PnlMeio.Controls.Add(Me.LblColuna5)
        Me.PnlMeio.Controls.Add(Me.LblColuna4)
        Me.PnlMeio.Controls.Add(Me.PBMostrarColuna4)
        Me.PnlMeio.Controls.Add(Me.CmbColuna4)
        Me.PnlMeio.Controls.Add(Me.PBMostrarColuna3)
        Me.PnlMeio.Controls.Add(Me.CmbColuna3)
        Me.PnlMeio.Controls.Add(Me.LblColuna3)
        Me.PnlMeio.Controls.Add(Me.PBMostrarColuna2)
        Me.PnlMeio.Controls.Add(Me.CmbColuna2)
        Me.PnlMeio.Controls.Add(Me.LblColuna2)
        Me.PnlMeio.Controls.Add(Me.PBMostrarColuna1)
        Me.PnlMeio.Controls.Add(Me.CmbColuna1)
        Me.PnlMeio.Controls.Add(Me.LblColuna1)
        Me.PnlMeio.Controls.Add(Me.LblParameterizar)
        Me.PnlMeio.Controls.Add(Me.LblDefinicao)
        Me.PnlMeio.Controls.Add(Me.ShapeContainer1)
        Me.PnlMeio.Controls.Add(Me.CmbColuna9)
        Me.PnlMeio.Controls.Add(Me.CmbColuna16)
        Me.PnlMeio.Controls.Add(Me.CmbColuna15)
        Me.PnlMeio.Controls.Add(Me.CmbColuna14)
        Me.PnlMeio.Controls.Add(Me.CmbColuna13)
        Me.PnlMeio.Controls.Add(Me.CmbColuna12)
        Me.PnlMeio.Controls.Add(Me.CmbColuna11)
        Me.PnlMeio.Controls.Add(Me.CmbColuna10)
        Me.PnlMeio.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlMeio.Location = New System.Drawing.Point(15, 168)
        Me.PnlMeio.Name = "PnlMeio"
        Me.PnlMeio.Size = New System.Drawing.Size(1170, 110)
        Me.PnlMeio.TabIndex = 200
        Me.PnlMeio.Visible = False
        '
        'PBMostrarColuna16
        '
        Me.PBMostrarColuna16.BackColor = System.Drawing.Color.White
        Me.PBMostrarColuna16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMostrarColuna16.Image = My.Resources.Resources.baixo_10x10
        Me.PBMostrarColuna16.Location = New System.Drawing.Point(1035, 81)
        Me.PBMostrarColuna16.Name = "PBMostrarColuna16"
        Me.PBMostrarColuna16.Size = New System.Drawing.Size(20, 20)
        Me.PBMostrarColuna16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMostrarColuna16.TabIndex = 252
        Me.PBMostrarColuna16.TabStop = False
        Me.PBMostrarColuna16.Visible = False
        '
        'PBMostrarColuna15
        '
        Me.PBMostrarColuna15.BackColor = System.Drawing.Color.White
        Me.PBMostrarColuna15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMostrarColuna15.Image = My.Resources.Resources.baixo_10x10
        Me.PBMostrarColuna15.Location = New System.Drawing.Point(904, 81)
        Me.PBMostrarColuna15.Name = "PBMostrarColuna15"
        Me.PBMostrarColuna15.Size = New System.Drawing.Size(20, 20)
        Me.PBMostrarColuna15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMostrarColuna15.TabIndex = 251
        Me.PBMostrarColuna15.TabStop = False
        Me.PBMostrarColuna15.Visible = False
        '
        'PBMostrarColuna14
        '
        Me.PBMostrarColuna14.BackColor = System.Drawing.Color.White
        Me.PBMostrarColuna14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMostrarColuna14.Image = My.Resources.Resources.baixo_10x10
        Me.PBMostrarColuna14.Location = New System.Drawing.Point(771, 81)
        Me.PBMostrarColuna14.Name = "PBMostrarColuna14"
        Me.PBMostrarColuna14.Size = New System.Drawing.Size(20, 20)
        Me.PBMostrarColuna14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMostrarColuna14.TabIndex = 250
        Me.PBMostrarColuna14.TabStop = False
        Me.PBMostrarColuna14.Visible = False
        '
        'PBMostrarColuna13
        '
        Me.PBMostrarColuna13.BackColor = System.Drawing.Color.White
        Me.PBMostrarColuna13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMostrarColuna13.Image = My.Resources.Resources.baixo_10x10
        Me.PBMostrarColuna13.Location = New System.Drawing.Point(633, 81)
        Me.PBMostrarColuna13.Name = "PBMostrarColuna13"
        Me.PBMostrarColuna13.Size = New System.Drawing.Size(20, 20)
        Me.PBMostrarColuna13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMostrarColuna13.TabIndex = 249
        Me.PBMostrarColuna13.TabStop = False
        Me.PBMostrarColuna13.Visible = False
        '
        'PBMostrarColuna12
        '
        Me.PBMostrarColuna12.BackColor = System.Drawing.Color.White
        Me.PBMostrarColuna12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMostrarColuna12.Image = My.Resources.Resources.baixo_10x10
        Me.PBMostrarColuna12.Location = New System.Drawing.Point(499, 81)
        Me.PBMostrarColuna12.Name = "PBMostrarColuna12"
        Me.PBMostrarColuna12.Size = New System.Drawing.Size(20, 20)
        Me.PBMostrarColuna12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMostrarColuna12.TabIndex = 248
        Me.PBMostrarColuna12.TabStop = False
        Me.PBMostrarColuna12.Visible = False
        '
        'PBMostrarColuna11
        '
        Me.PBMostrarColuna11.BackColor = System.Drawing.Color.White
        Me.PBMostrarColuna11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMostrarColuna11.Image = My.Resources.Resources.baixo_10x10
        Me.PBMostrarColuna11.Location = New System.Drawing.Point(369, 81)
        Me.PBMostrarColuna11.Name = "PBMostrarColuna11"
        Me.PBMostrarColuna11.Size = New System.Drawing.Size(20, 20)
        Me.PBMostrarColuna11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMostrarColuna11.TabIndex = 247
        Me.PBMostrarColuna11.TabStop = False
        Me.PBMostrarColuna11.Visible = False
        '
        'PBMostrarColuna10
        '
        Me.PBMostrarColuna10.BackColor = System.Drawing.Color.White
        Me.PBMostrarColuna10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMostrarColuna10.Image = My.Resources.Resources.baixo_10x10
        Me.PBMostrarColuna10.Location = New System.Drawing.Point(235, 81)
        Me.PBMostrarColuna10.Name = "PBMostrarColuna10"
        Me.PBMostrarColuna10.Size = New System.Drawing.Size(20, 20)
        Me.PBMostrarColuna10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMostrarColuna10.TabIndex = 246
        Me.PBMostrarColuna10.TabStop = False
        Me.PBMostrarColuna10.Visible = False
        '
        'PBMostrarColuna9
        '
        Me.PBMostrarColuna9.BackColor = System.Drawing.Color.White
        Me.PBMostrarColuna9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMostrarColuna9.Image = My.Resources.Resources.baixo_10x10
        Me.PBMostrarColuna9.Location = New System.Drawing.Point(96, 81)
        Me.PBMostrarColuna9.Name = "PBMostrarColuna9"
        Me.PBMostrarColuna9.Size = New System.Drawing.Size(20, 20)
        Me.PBMostrarColuna9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMostrarColuna9.TabIndex = 245
        Me.PBMostrarColuna9.TabStop = False
        Me.PBMostrarColuna9.Visible = False
        '
        'PBRedefinir
        '
        Me.PBRedefinir.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBRedefinir.BackColor = System.Drawing.Color.White
        Me.PBRedefinir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBRedefinir.Image = My.Resources.Resources.refresh_16
        Me.PBRedefinir.Location = New System.Drawing.Point(884, 24)
        Me.PBRedefinir.Name = "PBRedefinir"
        Me.PBRedefinir.Size = New System.Drawing.Size(20, 20)
        Me.PBRedefinir.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBRedefinir.TabIndex = 201
        Me.PBRedefinir.TabStop = False
        '
        'LblRedefenir
        '
        Me.LblRedefenir.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblRedefenir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblRedefenir.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRedefenir.ForeColor = System.Drawing.Color.Black
        Me.LblRedefenir.Location = New System.Drawing.Point(909, 25)
        Me.LblRedefenir.Name = "LblRedefenir"
        Me.LblRedefenir.Size = New System.Drawing.Size(152, 19)
        Me.LblRedefenir.TabIndex = 219
        Me.LblRedefenir.Text = "REDEFINIR AS COLUNAS"
        Me.LblRedefenir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(878, 19)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(188, 33)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 218
        Me.PictureBox2.TabStop = False
        '
        'PBMaxDireita
        '
        Me.PBMaxDireita.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBMaxDireita.BackColor = System.Drawing.Color.White
        Me.PBMaxDireita.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBMaxDireita.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMaxDireita.Image = My.Resources.Resources.seta_direita_10_B
        Me.PBMaxDireita.Location = New System.Drawing.Point(1142, 23)
        Me.PBMaxDireita.Name = "PBMaxDireita"
        Me.PBMaxDireita.Size = New System.Drawing.Size(20, 28)
        Me.PBMaxDireita.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMaxDireita.TabIndex = 217
        Me.PBMaxDireita.TabStop = False
        Me.PBMaxDireita.Visible = False
        '
        'PBEsquerda18
        '
        Me.PBEsquerda18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBEsquerda18.BackColor = System.Drawing.Color.White
        Me.PBEsquerda18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBEsquerda18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBEsquerda18.Image = My.Resources.Resources.seta_esquerda_10
        Me.PBEsquerda18.Location = New System.Drawing.Point(1067, 23)
        Me.PBEsquerda18.Name = "PBEsquerda18"
        Me.PBEsquerda18.Size = New System.Drawing.Size(20, 28)
        Me.PBEsquerda18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBEsquerda18.TabIndex = 216
        Me.PBEsquerda18.TabStop = False
        Me.PBEsquerda18.Visible = False
        '
        'PBEsquerda9
        '
        Me.PBEsquerda9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBEsquerda9.BackColor = System.Drawing.Color.White
        Me.PBEsquerda9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBEsquerda9.Image = My.Resources.Resources.seta_esquerda_10
        Me.PBEsquerda9.Location = New System.Drawing.Point(1067, 23)
        Me.PBEsquerda9.Name = "PBEsquerda9"
        Me.PBEsquerda9.Size = New System.Drawing.Size(20, 28)
        Me.PBEsquerda9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBEsquerda9.TabIndex = 215
        Me.PBEsquerda9.TabStop = False
        Me.PBEsquerda9.Visible = False
        '
        'PBMostrarColuna8
        '
        Me.PBMostrarColuna8.BackColor = System.Drawing.Color.White
        Me.PBMostrarColuna8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMostrarColuna8.Image = My.Resources.Resources.baixo_10x10
        Me.PBMostrarColuna8.Location = New System.Drawing.Point(1035, 81)
        Me.PBMostrarColuna8.Name = "PBMostrarColuna8"
        Me.PBMostrarColuna8.Size = New System.Drawing.Size(20, 20)
        Me.PBMostrarColuna8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMostrarColuna8.TabIndex = 214
        Me.PBMostrarColuna8.TabStop = False
        '
        'CmbColuna8
        '
        Me.CmbColuna8.BackColor = System.Drawing.Color.White
        Me.CmbColuna8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbColuna8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbColuna8.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbColuna8.Location = New System.Drawing.Point(957, 80)
        Me.CmbColuna8.Name = "CmbColuna8"
        Me.CmbColuna8.Size = New System.Drawing.Size(97, 21)
        Me.CmbColuna8.TabIndex = 213
        Me.CmbColuna8.Tag = ""
        '
        'LblColuna8
        '
        Me.LblColuna8.AutoSize = True
        Me.LblColuna8.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblColuna8.ForeColor = System.Drawing.Color.Gray
        Me.LblColuna8.Location = New System.Drawing.Point(951, 59)
        Me.LblColuna8.Name = "LblColuna8"
        Me.LblColuna8.Size = New System.Drawing.Size(53, 13)
        Me.LblColuna8.TabIndex = 211
        Me.LblColuna8.Text = "Coluna 8"
        '
        'LblColuna7
        '
        Me.LblColuna7.AutoSize = True
        Me.LblColuna7.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblColuna7.ForeColor = System.Drawing.Color.Gray
        Me.LblColuna7.Location = New System.Drawing.Point(824, 59)
        Me.LblColuna7.Name = "LblColuna7"
        Me.LblColuna7.Size = New System.Drawing.Size(53, 13)
        Me.LblColuna7.TabIndex = 210
        Me.LblColuna7.Text = "Coluna 7"
        '
        'PBMostrarColuna7
        '
        Me.PBMostrarColuna7.BackColor = System.Drawing.Color.White
        Me.PBMostrarColuna7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMostrarColuna7.Image = My.Resources.Resources.baixo_10x10
        Me.PBMostrarColuna7.Location = New System.Drawing.Point(904, 81)
        Me.PBMostrarColuna7.Name = "PBMostrarColuna7"
        Me.PBMostrarColuna7.Size = New System.Drawing.Size(20, 20)
        Me.PBMostrarColuna7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMostrarColuna7.TabIndex = 209
        Me.PBMostrarColuna7.TabStop = False
        '
        'CmbColuna7
        '
        Me.CmbColuna7.BackColor = System.Drawing.Color.White
        Me.CmbColuna7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbColuna7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbColuna7.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbColuna7.Location = New System.Drawing.Point(827, 80)
        Me.CmbColuna7.Name = "CmbColuna7"
        Me.CmbColuna7.Size = New System.Drawing.Size(97, 21)
        Me.CmbColuna7.TabIndex = 208
        Me.CmbColuna7.Tag = ""
        '
        'LblColunas
        '
        Me.LblColunas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblColunas.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblColunas.ForeColor = System.Drawing.Color.Black
        Me.LblColunas.Location = New System.Drawing.Point(1083, 6)
        Me.LblColunas.Name = "LblColunas"
        Me.LblColunas.Size = New System.Drawing.Size(63, 13)
        Me.LblColunas.TabIndex = 207
        Me.LblColunas.Text = "Colunas"
        Me.LblColunas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtNumeros
        '
        Me.TxtNumeros.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtNumeros.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.TxtNumeros.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtNumeros.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNumeros.ForeColor = System.Drawing.Color.White
        Me.TxtNumeros.Location = New System.Drawing.Point(1086, 28)
        Me.TxtNumeros.MaxLength = 1
        Me.TxtNumeros.Name = "TxtNumeros"
        Me.TxtNumeros.Size = New System.Drawing.Size(55, 18)
        Me.TxtNumeros.TabIndex = 206
        Me.TxtNumeros.TabStop = False
        Me.TxtNumeros.Text = "1 a 8"
        Me.TxtNumeros.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PBDireita26
        '
        Me.PBDireita26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBDireita26.BackColor = System.Drawing.Color.White
        Me.PBDireita26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBDireita26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDireita26.Image = My.Resources.Resources.seta_direita_10
        Me.PBDireita26.Location = New System.Drawing.Point(1142, 23)
        Me.PBDireita26.Name = "PBDireita26"
        Me.PBDireita26.Size = New System.Drawing.Size(20, 28)
        Me.PBDireita26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDireita26.TabIndex = 205
        Me.PBDireita26.TabStop = False
        Me.PBDireita26.Visible = False
        '
        'PBEsquerdaPrimeira
        '
        Me.PBEsquerdaPrimeira.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBEsquerdaPrimeira.BackColor = System.Drawing.Color.White
        Me.PBEsquerdaPrimeira.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBEsquerdaPrimeira.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBEsquerdaPrimeira.Image = My.Resources.Resources.seta_esquerda_10_B
        Me.PBEsquerdaPrimeira.Location = New System.Drawing.Point(1067, 23)
        Me.PBEsquerdaPrimeira.Name = "PBEsquerdaPrimeira"
        Me.PBEsquerdaPrimeira.Size = New System.Drawing.Size(20, 28)
        Me.PBEsquerdaPrimeira.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBEsquerdaPrimeira.TabIndex = 204
        Me.PBEsquerdaPrimeira.TabStop = False
        '
        'PBDireita17
        '
        Me.PBDireita17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBDireita17.BackColor = System.Drawing.Color.White
        Me.PBDireita17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBDireita17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDireita17.Image = My.Resources.Resources.seta_direita_10
        Me.PBDireita17.Location = New System.Drawing.Point(1142, 23)
        Me.PBDireita17.Name = "PBDireita17"
        Me.PBDireita17.Size = New System.Drawing.Size(20, 28)
        Me.PBDireita17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDireita17.TabIndex = 203
        Me.PBDireita17.TabStop = False
        '
        'PBEsquerda0
        '
        Me.PBEsquerda0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBEsquerda0.BackColor = System.Drawing.Color.White
        Me.PBEsquerda0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBEsquerda0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBEsquerda0.Image = My.Resources.Resources.seta_esquerda_10
        Me.PBEsquerda0.Location = New System.Drawing.Point(1067, 23)
        Me.PBEsquerda0.Name = "PBEsquerda0"
        Me.PBEsquerda0.Size = New System.Drawing.Size(20, 28)
        Me.PBEsquerda0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBEsquerda0.TabIndex = 202
        Me.PBEsquerda0.TabStop = False
        Me.PBEsquerda0.Visible = False
        '
        'PBMostrarColuna6
        '
        Me.PBMostrarColuna6.BackColor = System.Drawing.Color.White
        Me.PBMostrarColuna6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMostrarColuna6.Image = My.Resources.Resources.baixo_10x10
        Me.PBMostrarColuna6.Location = New System.Drawing.Point(771, 81)
        Me.PBMostrarColuna6.Name = "PBMostrarColuna6"
        Me.PBMostrarColuna6.Size = New System.Drawing.Size(20, 20)
        Me.PBMostrarColuna6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMostrarColuna6.TabIndex = 200
        Me.PBMostrarColuna6.TabStop = False
        '
        'CmbColuna6
        '
        Me.CmbColuna6.BackColor = System.Drawing.Color.White
        Me.CmbColuna6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbColuna6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbColuna6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbColuna6.Location = New System.Drawing.Point(691, 80)
        Me.CmbColuna6.Name = "CmbColuna6"
        Me.CmbColuna6.Size = New System.Drawing.Size(97, 21)
        Me.CmbColuna6.TabIndex = 199
        Me.CmbColuna6.Tag = ""
        '
        'LblColuna6
        '
        Me.LblColuna6.AutoSize = True
        Me.LblColuna6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblColuna6.ForeColor = System.Drawing.Color.Gray
        Me.LblColuna6.Location = New System.Drawing.Point(688, 59)
        Me.LblColuna6.Name = "LblColuna6"
        Me.LblColuna6.Size = New System.Drawing.Size(53, 13)
        Me.LblColuna6.TabIndex = 198
        Me.LblColuna6.Text = "Coluna 6"
        '
        'PBMostrarColuna5
        '
        Me.PBMostrarColuna5.BackColor = System.Drawing.Color.White
        Me.PBMostrarColuna5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMostrarColuna5.Image = My.Resources.Resources.baixo_10x10
        Me.PBMostrarColuna5.Location = New System.Drawing.Point(633, 81)
        Me.PBMostrarColuna5.Name = "PBMostrarColuna5"
        Me.PBMostrarColuna5.Size = New System.Drawing.Size(20, 20)
        Me.PBMostrarColuna5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMostrarColuna5.TabIndex = 197
        Me.PBMostrarColuna5.TabStop = False
        '
        'CmbColuna5
        '
        Me.CmbColuna5.BackColor = System.Drawing.Color.White
        Me.CmbColuna5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbColuna5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbColuna5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbColuna5.Location = New System.Drawing.Point(556, 80)
        Me.CmbColuna5.Name = "CmbColuna5"
        Me.CmbColuna5.Size = New System.Drawing.Size(97, 21)
        Me.CmbColuna5.TabIndex = 196
        Me.CmbColuna5.Tag = ""
        '
        'LblColuna5
        '
        Me.LblColuna5.AutoSize = True
        Me.LblColuna5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblColuna5.ForeColor = System.Drawing.Color.Gray
        Me.LblColuna5.Location = New System.Drawing.Point(553, 60)
        Me.LblColuna5.Name = "LblColuna5"
        Me.LblColuna5.Size = New System.Drawing.Size(53, 13)
        Me.LblColuna5.TabIndex = 195
        Me.LblColuna5.Text = "Coluna 5"
        '
        'LblColuna4
        '
        Me.LblColuna4.AutoSize = True
        Me.LblColuna4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblColuna4.ForeColor = System.Drawing.Color.Gray
        Me.LblColuna4.Location = New System.Drawing.Point(419, 60)
        Me.LblColuna4.Name = "LblColuna4"
        Me.LblColuna4.Size = New System.Drawing.Size(53, 13)
        Me.LblColuna4.TabIndex = 194
        Me.LblColuna4.Text = "Coluna 4"
        '
        'PBMostrarColuna4
        '
        Me.PBMostrarColuna4.BackColor = System.Drawing.Color.White
        Me.PBMostrarColuna4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMostrarColuna4.Image = My.Resources.Resources.baixo_10x10
        Me.PBMostrarColuna4.Location = New System.Drawing.Point(499, 81)
        Me.PBMostrarColuna4.Name = "PBMostrarColuna4"
        Me.PBMostrarColuna4.Size = New System.Drawing.Size(20, 20)
        Me.PBMostrarColuna4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMostrarColuna4.TabIndex = 193
        Me.PBMostrarColuna4.TabStop = False
        '
        'CmbColuna4
        '
        Me.CmbColuna4.BackColor = System.Drawing.Color.White
        Me.CmbColuna4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbColuna4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbColuna4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbColuna4.Location = New System.Drawing.Point(422, 80)
        Me.CmbColuna4.Name = "CmbColuna4"
        Me.CmbColuna4.Size = New System.Drawing.Size(97, 21)
        Me.CmbColuna4.TabIndex = 192
        Me.CmbColuna4.Tag = ""
        '
        'PBMostrarColuna3
        '
        Me.PBMostrarColuna3.BackColor = System.Drawing.Color.White
        Me.PBMostrarColuna3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMostrarColuna3.Image = My.Resources.Resources.baixo_10x10
        Me.PBMostrarColuna3.Location = New System.Drawing.Point(369, 81)
        Me.PBMostrarColuna3.Name = "PBMostrarColuna3"
        Me.PBMostrarColuna3.Size = New System.Drawing.Size(20, 20)
        Me.PBMostrarColuna3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMostrarColuna3.TabIndex = 191
        Me.PBMostrarColuna3.TabStop = False
        '
        'CmbColuna3
        '
        Me.CmbColuna3.BackColor = System.Drawing.Color.White
        Me.CmbColuna3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbColuna3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbColuna3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbColuna3.Location = New System.Drawing.Point(292, 80)
        Me.CmbColuna3.Name = "CmbColuna3"
        Me.CmbColuna3.Size = New System.Drawing.Size(97, 21)
        Me.CmbColuna3.TabIndex = 190
        Me.CmbColuna3.Tag = ""
        '
        'LblColuna3
        '
        Me.LblColuna3.AutoSize = True
        Me.LblColuna3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblColuna3.ForeColor = System.Drawing.Color.Gray
        Me.LblColuna3.Location = New System.Drawing.Point(290, 60)
        Me.LblColuna3.Name = "LblColuna3"
        Me.LblColuna3.Size = New System.Drawing.Size(53, 13)
        Me.LblColuna3.TabIndex = 189
        Me.LblColuna3.Text = "Coluna 3"
        '
        'PBMostrarColuna2
        '
        Me.PBMostrarColuna2.BackColor = System.Drawing.Color.White
        Me.PBMostrarColuna2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMostrarColuna2.Image = My.Resources.Resources.baixo_10x10
        Me.PBMostrarColuna2.Location = New System.Drawing.Point(235, 81)
        Me.PBMostrarColuna2.Name = "PBMostrarColuna2"
        Me.PBMostrarColuna2.Size = New System.Drawing.Size(20, 20)
        Me.PBMostrarColuna2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMostrarColuna2.TabIndex = 188
        Me.PBMostrarColuna2.TabStop = False
        '
        'CmbColuna2
        '
        Me.CmbColuna2.BackColor = System.Drawing.Color.White
        Me.CmbColuna2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbColuna2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbColuna2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbColuna2.Location = New System.Drawing.Point(158, 80)
        Me.CmbColuna2.Name = "CmbColuna2"
        Me.CmbColuna2.Size = New System.Drawing.Size(97, 21)
        Me.CmbColuna2.TabIndex = 187
        Me.CmbColuna2.Tag = ""
        '
        'LblColuna2
        '
        Me.LblColuna2.AutoSize = True
        Me.LblColuna2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblColuna2.ForeColor = System.Drawing.Color.Gray
        Me.LblColuna2.Location = New System.Drawing.Point(152, 60)
        Me.LblColuna2.Name = "LblColuna2"
        Me.LblColuna2.Size = New System.Drawing.Size(53, 13)
        Me.LblColuna2.TabIndex = 186
        Me.LblColuna2.Text = "Coluna 2"
        '
        'PBMostrarColuna1
        '
        Me.PBMostrarColuna1.BackColor = System.Drawing.Color.White
        Me.PBMostrarColuna1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMostrarColuna1.Image = My.Resources.Resources.baixo_10x10
        Me.PBMostrarColuna1.Location = New System.Drawing.Point(96, 81)
        Me.PBMostrarColuna1.Name = "PBMostrarColuna1"
        Me.PBMostrarColuna1.Size = New System.Drawing.Size(20, 20)
        Me.PBMostrarColuna1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMostrarColuna1.TabIndex = 184
        Me.PBMostrarColuna1.TabStop = False
        '
        'CmbColuna1
        '
        Me.CmbColuna1.BackColor = System.Drawing.Color.White
        Me.CmbColuna1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbColuna1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbColuna1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbColuna1.Location = New System.Drawing.Point(19, 80)
        Me.CmbColuna1.Name = "CmbColuna1"
        Me.CmbColuna1.Size = New System.Drawing.Size(97, 21)
        Me.CmbColuna1.TabIndex = 183
        Me.CmbColuna1.Tag = ""
        '
        'LblColuna1
        '
        Me.LblColuna1.AutoSize = True
        Me.LblColuna1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblColuna1.ForeColor = System.Drawing.Color.Gray
        Me.LblColuna1.Location = New System.Drawing.Point(11, 60)
        Me.LblColuna1.Name = "LblColuna1"
        Me.LblColuna1.Size = New System.Drawing.Size(53, 13)
        Me.LblColuna1.TabIndex = 3
        Me.LblColuna1.Text = "Coluna 1"
        '
        'LblParameterizar
        '
        Me.LblParameterizar.AutoSize = True
        Me.LblParameterizar.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblParameterizar.Location = New System.Drawing.Point(21, 10)
        Me.LblParameterizar.Name = "LblParameterizar"
        Me.LblParameterizar.Size = New System.Drawing.Size(156, 20)
        Me.LblParameterizar.TabIndex = 0
        Me.LblParameterizar.Text = "Parametrizar ficheiro"
        '
        'LblDefinicao
        '
        Me.LblDefinicao.AutoSize = True
        Me.LblDefinicao.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDefinicao.ForeColor = System.Drawing.Color.Gray
        Me.LblDefinicao.Location = New System.Drawing.Point(21, 31)
        Me.LblDefinicao.Name = "LblDefinicao"
        Me.LblDefinicao.Size = New System.Drawing.Size(342, 13)
        Me.LblDefinicao.TabIndex = 2
        Me.LblDefinicao.Text = "Defina a identificação que pretende para cada coluna do ficheiro"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape4, Me.RectangleShape3, Me.RectangleShape2, Me.RectangleShape1, Me.RSColuna5, Me.RSColuna4, Me.RSColuna3, Me.RSColuna2, Me.RSColuna1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1170, 110)
        Me.ShapeContainer1.TabIndex = 185
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape4
        '
        Me.RectangleShape4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RectangleShape4.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.RectangleShape4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape4.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape4.CornerRadius = 5
        Me.RectangleShape4.Location = New System.Drawing.Point(1067, 22)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(77, 29)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.BackColor = System.Drawing.Color.White
        Me.RectangleShape3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape3.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape3.CornerRadius = 5
        Me.RectangleShape3.Location = New System.Drawing.Point(951, 74)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(110, 28)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.White
        Me.RectangleShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape2.CornerRadius = 5
        Me.RectangleShape2.Location = New System.Drawing.Point(820, 75)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(110, 28)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.Color.White
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape1.CornerRadius = 5
        Me.RectangleShape1.Location = New System.Drawing.Point(685, 75)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(110, 28)
        '
        'RSColuna5
        '
        Me.RSColuna5.BackColor = System.Drawing.Color.White
        Me.RSColuna5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSColuna5.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSColuna5.CornerRadius = 5
        Me.RSColuna5.Location = New System.Drawing.Point(551, 75)
        Me.RSColuna5.Name = "RSColuna5"
        Me.RSColuna5.Size = New System.Drawing.Size(110, 28)
        '
        'RSColuna4
        '
        Me.RSColuna4.BackColor = System.Drawing.Color.White
        Me.RSColuna4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSColuna4.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSColuna4.CornerRadius = 5
        Me.RSColuna4.Location = New System.Drawing.Point(415, 75)
        Me.RSColuna4.Name = "RSColuna4"
        Me.RSColuna4.Size = New System.Drawing.Size(110, 28)
        '
        'RSColuna3
        '
        Me.RSColuna3.BackColor = System.Drawing.Color.White
        Me.RSColuna3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSColuna3.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSColuna3.CornerRadius = 5
        Me.RSColuna3.Location = New System.Drawing.Point(285, 75)
        Me.RSColuna3.Name = "RSColuna3"
        Me.RSColuna3.Size = New System.Drawing.Size(110, 28)
        '
        'RSColuna2
        '
        Me.RSColuna2.BackColor = System.Drawing.Color.White
        Me.RSColuna2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSColuna2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSColuna2.CornerRadius = 5
        Me.RSColuna2.Location = New System.Drawing.Point(150, 76)
        Me.RSColuna2.Name = "RSColuna2"
        Me.RSColuna2.Size = New System.Drawing.Size(110, 28)
        '
        'RSColuna1
        '
        Me.RSColuna1.BackColor = System.Drawing.Color.White
        Me.RSColuna1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSColuna1.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSColuna1.CornerRadius = 5
        Me.RSColuna1.Location = New System.Drawing.Point(13, 76)
        Me.RSColuna1.Name = "RSColuna1"
        Me.RSColuna1.Size = New System.Drawing.Size(110, 28)
        '
        'CmbColuna9
        '
        Me.CmbColuna9.BackColor = System.Drawing.Color.White
        Me.CmbColuna9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbColuna9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbColuna9.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbColuna9.Location = New System.Drawing.Point(19, 80)
        Me.CmbColuna9.Name = "CmbColuna9"
        Me.CmbColuna9.Size = New System.Drawing.Size(97, 21)
        Me.CmbColuna9.TabIndex = 253
        Me.CmbColuna9.Tag = ""
        Me.CmbColuna9.Visible = False
        '
        'CmbColuna16
        '
        Me.CmbColuna16.BackColor = System.Drawing.Color.White
        Me.CmbColuna16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbColuna16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbColuna16.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbColuna16.Location = New System.Drawing.Point(957, 80)
        Me.CmbColuna16.Name = "CmbColuna16"
        Me.CmbColuna16.Size = New System.Drawing.Size(97, 21)
        Me.CmbColuna16.TabIndex = 227
        Me.CmbColuna16.Tag = ""
        Me.CmbColuna16.Visible = False
        '
        'CmbColuna15
        '
        Me.CmbColuna15.BackColor = System.Drawing.Color.White
        Me.CmbColuna15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbColuna15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbColuna15.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbColuna15.Location = New System.Drawing.Point(827, 80)
        Me.CmbColuna15.Name = "CmbColuna15"
        Me.CmbColuna15.Size = New System.Drawing.Size(97, 21)
        Me.CmbColuna15.TabIndex = 226
        Me.CmbColuna15.Tag = ""
        Me.CmbColuna15.Visible = False
        '
        'CmbColuna14
        '
        Me.CmbColuna14.BackColor = System.Drawing.Color.White
        Me.CmbColuna14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbColuna14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbColuna14.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbColuna14.Location = New System.Drawing.Point(691, 80)
        Me.CmbColuna14.Name = "CmbColuna14"
        Me.CmbColuna14.Size = New System.Drawing.Size(97, 21)
        Me.CmbColuna14.TabIndex = 225
        Me.CmbColuna14.Tag = ""
        Me.CmbColuna14.Visible = False
        '
        'CmbColuna13
        '
        Me.CmbColuna13.BackColor = System.Drawing.Color.White
        Me.CmbColuna13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbColuna13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbColuna13.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbColuna13.Location = New System.Drawing.Point(556, 80)
        Me.CmbColuna13.Name = "CmbColuna13"
        Me.CmbColuna13.Size = New System.Drawing.Size(97, 21)
        Me.CmbColuna13.TabIndex = 224
        Me.CmbColuna13.Tag = ""
        Me.CmbColuna13.Visible = False
        '
        'CmbColuna12
        '
        Me.CmbColuna12.BackColor = System.Drawing.Color.White
        Me.CmbColuna12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbColuna12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbColuna12.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbColuna12.Location = New System.Drawing.Point(422, 80)
        Me.CmbColuna12.Name = "CmbColuna12"
        Me.CmbColuna12.Size = New System.Drawing.Size(97, 21)
        Me.CmbColuna12.TabIndex = 223
        Me.CmbColuna12.Tag = ""
        Me.CmbColuna12.Visible = False
        '
        'CmbColuna11
        '
        Me.CmbColuna11.BackColor = System.Drawing.Color.White
        Me.CmbColuna11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbColuna11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbColuna11.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbColuna11.Location = New System.Drawing.Point(292, 80)
        Me.CmbColuna11.Name = "CmbColuna11"
        Me.CmbColuna11.Size = New System.Drawing.Size(97, 21)
        Me.CmbColuna11.TabIndex = 222
        Me.CmbColuna11.Tag = ""
        Me.CmbColuna11.Visible = False
        '
        'CmbColuna10
        '
        Me.CmbColuna10.BackColor = System.Drawing.Color.White
        Me.CmbColuna10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbColuna10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbColuna10.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbColuna10.Location = New System.Drawing.Point(158, 80)
        Me.CmbColuna10.Name = "CmbColuna10"
        Me.CmbColuna10.Size = New System.Drawing.Size(97, 21)
        Me.CmbColuna10.TabIndex = 221
        Me.CmbColuna10.Tag = ""
        Me.CmbColuna10.Visible = False
        '
        'TimerPopUps
        '
        Me.TimerPopUps.Enabled = True
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.Title = "Testes"
        '
        'PnlTempo
        '
        Me.PnlTempo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PnlTempo.BackColor = System.Drawing.Color.White
        Me.PnlTempo.Controls.Add(Me.Lbl6)
        Me.PnlTempo.Controls.Add(Me.Lbl5)
        Me.PnlTempo.Controls.Add(Me.Lbl4)
        Me.PnlTempo.Controls.Add(Me.Lbl2)
        Me.PnlTempo.Controls.Add(Me.Lbl1)
        Me.PnlTempo.Controls.Add(Me.Lbl3)
        Me.PnlTempo.Controls.Add(Me.ShapeContainer3)
        Me.PnlTempo.Location = New System.Drawing.Point(1017, 149)
        Me.PnlTempo.Name = "PnlTempo"
        Me.PnlTempo.Size = New System.Drawing.Size(152, 126)
        Me.PnlTempo.TabIndex = 271
        Me.PnlTempo.Visible = False
        '
        'Lbl6
        '
        Me.Lbl6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl6.ForeColor = System.Drawing.Color.Gray
        Me.Lbl6.Location = New System.Drawing.Point(11, 5)
        Me.Lbl6.Name = "Lbl6"
        Me.Lbl6.Size = New System.Drawing.Size(132, 19)
        Me.Lbl6.TabIndex = 273
        Me.Lbl6.Text = "1 min. em 1 min."
        Me.Lbl6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl5
        '
        Me.Lbl5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl5.ForeColor = System.Drawing.Color.Gray
        Me.Lbl5.Location = New System.Drawing.Point(10, 102)
        Me.Lbl5.Name = "Lbl5"
        Me.Lbl5.Size = New System.Drawing.Size(132, 19)
        Me.Lbl5.TabIndex = 194
        Me.Lbl5.Text = "2 horas em 2 horas"
        Me.Lbl5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl4
        '
        Me.Lbl4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl4.ForeColor = System.Drawing.Color.Gray
        Me.Lbl4.Location = New System.Drawing.Point(10, 83)
        Me.Lbl4.Name = "Lbl4"
        Me.Lbl4.Size = New System.Drawing.Size(132, 19)
        Me.Lbl4.TabIndex = 193
        Me.Lbl4.Text = "1 hora em 1 hora"
        Me.Lbl4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl2
        '
        Me.Lbl2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl2.ForeColor = System.Drawing.Color.Gray
        Me.Lbl2.Location = New System.Drawing.Point(10, 45)
        Me.Lbl2.Name = "Lbl2"
        Me.Lbl2.Size = New System.Drawing.Size(132, 19)
        Me.Lbl2.TabIndex = 191
        Me.Lbl2.Text = "10 min. em 10 min."
        Me.Lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl1
        '
        Me.Lbl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl1.ForeColor = System.Drawing.Color.Gray
        Me.Lbl1.Location = New System.Drawing.Point(10, 26)
        Me.Lbl1.Name = "Lbl1"
        Me.Lbl1.Size = New System.Drawing.Size(132, 19)
        Me.Lbl1.TabIndex = 190
        Me.Lbl1.Text = "5 min. em 5 min."
        Me.Lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl3
        '
        Me.Lbl3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl3.ForeColor = System.Drawing.Color.Gray
        Me.Lbl3.Location = New System.Drawing.Point(10, 64)
        Me.Lbl3.Name = "Lbl3"
        Me.Lbl3.Size = New System.Drawing.Size(132, 19)
        Me.Lbl3.TabIndex = 192
        Me.Lbl3.Text = "30 min. em 30 min."
        Me.Lbl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape5})
        Me.ShapeContainer3.Size = New System.Drawing.Size(152, 126)
        Me.ShapeContainer3.TabIndex = 195
        Me.ShapeContainer3.TabStop = False
        '
        'RectangleShape5
        '
        Me.RectangleShape5.BackColor = System.Drawing.Color.White
        Me.RectangleShape5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape5.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape5.CornerRadius = 5
        Me.RectangleShape5.Location = New System.Drawing.Point(1, 0)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(150, 123)
        '
        'Column14
        '
        Me.Column14.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column14.HeaderText = "Coluna 20"
        Me.Column14.Name = "Column14"
        '
        'Column13
        '
        Me.Column13.HeaderText = "Coluna 19"
        Me.Column13.Name = "Column13"
        Me.Column13.Width = 135
        '
        'Column12
        '
        Me.Column12.HeaderText = "Coluna 18"
        Me.Column12.Name = "Column12"
        Me.Column12.Width = 135
        '
        'Column11
        '
        Me.Column11.HeaderText = "Coluna 17"
        Me.Column11.Name = "Column11"
        Me.Column11.Width = 135
        '
        'Column10
        '
        Me.Column10.HeaderText = "Coluna 16"
        Me.Column10.Name = "Column10"
        Me.Column10.Width = 135
        '
        'Column9
        '
        Me.Column9.HeaderText = "Coluna 15"
        Me.Column9.Name = "Column9"
        Me.Column9.Width = 135
        '
        'Column8
        '
        Me.Column8.HeaderText = "Coluna 14"
        Me.Column8.Name = "Column8"
        Me.Column8.Width = 135
        '
        'Column7
        '
        Me.Column7.HeaderText = "Coluna 13"
        Me.Column7.Name = "Column7"
        Me.Column7.Width = 135
        '
        'Column6
        '
        Me.Column6.HeaderText = "Coluna 12"
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 135
        '
        'Column5
        '
        Me.Column5.HeaderText = "Coluna 11"
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 135
        '
        'Column4
        '
        Me.Column4.HeaderText = "Coluna 10"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 135
        '
        'Column3
        '
        Me.Column3.HeaderText = "Coluna 9"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 135
        '
        'Column2
        '
        Me.Column2.HeaderText = "Coluna 8"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 135
        '
        'Column1
        '
        Me.Column1.HeaderText = "Coluna 7"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 135
        '
        'Preco1
        '
        Me.Preco1.HeaderText = "Coluna 6"
        Me.Preco1.Name = "Preco1"
        Me.Preco1.Width = 135
        '
        'Unidade
        '
        Me.Unidade.HeaderText = "Coluna 5"
        Me.Unidade.Name = "Unidade"
        Me.Unidade.Width = 135
        '
        'IVA
        '
        Me.IVA.HeaderText = "Coluna 4"
        Me.IVA.Name = "IVA"
        Me.IVA.Width = 135
        '
        'Familia
        '
        Me.Familia.HeaderText = "Coluna 3"
        Me.Familia.Name = "Familia"
        Me.Familia.Width = 135
        '
        'Designacao
        '
        Me.Designacao.HeaderText = "Coluna 2"
        Me.Designacao.Name = "Designacao"
        Me.Designacao.Width = 135
        '
        'Codigo
        '
        Me.Codigo.HeaderText = "Coluna 1"
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Width = 135
        '
        'DGVArtigos
        '
        Me.DGVArtigos.AllowUserToAddRows = False
        Me.DGVArtigos.AllowUserToDeleteRows = False
        Me.DGVArtigos.AllowUserToResizeColumns = False
        Me.DGVArtigos.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.DGVArtigos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGVArtigos.BackgroundColor = System.Drawing.Color.White
        Me.DGVArtigos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVArtigos.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVArtigos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGVArtigos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVArtigos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Codigo, Me.Designacao, Me.Familia, Me.IVA, Me.Unidade, Me.Preco1, Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column9, Me.Column10, Me.Column11, Me.Column12, Me.Column13, Me.Column14})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVArtigos.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGVArtigos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVArtigos.GridColor = System.Drawing.Color.White
        Me.DGVArtigos.Location = New System.Drawing.Point(15, 278)
        Me.DGVArtigos.Name = "DGVArtigos"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVArtigos.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DGVArtigos.RowHeadersVisible = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.DGVArtigos.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DGVArtigos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVArtigos.Size = New System.Drawing.Size(1170, 264)
        Me.DGVArtigos.TabIndex = 272
        Me.DGVArtigos.Visible = False
        '
        'PBChkVer
        '
        Me.PBChkVer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBChkVer.BackColor = System.Drawing.Color.White
        Me.PBChkVer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBChkVer.ErrorImage = Nothing
        Me.PBChkVer.Image = CType(resources.GetObject("PBChkVer.Image"), System.Drawing.Image)
        Me.PBChkVer.Location = New System.Drawing.Point(1007, 83)
        Me.PBChkVer.Name = "PBChkVer"
        Me.PBChkVer.Size = New System.Drawing.Size(20, 20)
        Me.PBChkVer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBChkVer.TabIndex = 275
        Me.PBChkVer.TabStop = False
        Me.PBChkVer.Visible = False
        '
        'FrmImportarArtigos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1200, 600)
        Me.Controls.Add(Me.DGVArtigos)
        Me.Controls.Add(Me.PnlTempo)
        Me.Controls.Add(Me.PnlMeio)
        Me.Controls.Add(Me.PnlCima)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.PnlSuperiorBlack)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.PnlSuperior)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmImportarArtigos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmImportarArtigos"
        Me.PnlSuperior.ResumeLayout(False)
        Me.PnlSuperiorBlack.ResumeLayout(False)
        CType(Me.PBImportar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBImportarNormal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlCima.ResumeLayout(False)
        Me.PnlCima.PerformLayout()
        CType(Me.PBOpenFile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBCarregarFicheiro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlMeio.ResumeLayout(False)
        Me.PnlMeio.PerformLayout()
        CType(Me.PBMostrarColuna16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMostrarColuna15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMostrarColuna14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMostrarColuna13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMostrarColuna12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMostrarColuna11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMostrarColuna10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMostrarColuna9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRedefinir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMaxDireita, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEsquerda18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEsquerda9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMostrarColuna8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMostrarColuna7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBDireita26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEsquerdaPrimeira, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBDireita17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEsquerda0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMostrarColuna6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMostrarColuna5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMostrarColuna4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMostrarColuna3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMostrarColuna2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMostrarColuna1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlTempo.ResumeLayout(False)
        CType(Me.DGVArtigos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBChkVer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
