Partial Class FrmVisualizacao
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmVisualizacao))
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PnlSuperior = New System.Windows.Forms.Panel()
        Me.LblNome = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PnlSuperiorBlack = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.LblCancelar = New System.Windows.Forms.Label()
        Me.PBCancelar = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSReceberVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCancelarVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PnlEsqPrincipal = New System.Windows.Forms.Panel()
        Me.DGVSeccoes = New System.Windows.Forms.DataGridView()
        Me.NomePosto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Servidor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoServer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.LblNLoja = New System.Windows.Forms.Label()
        Me.PBMostrarCat = New System.Windows.Forms.PictureBox()
        Me.CmbLojas = New System.Windows.Forms.ComboBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LblLojas3 = New System.Windows.Forms.Label()
        Me.LblLojas = New System.Windows.Forms.Label()
        Me.LblLojasSelect = New System.Windows.Forms.Label()
        Me.LblSeccoes = New System.Windows.Forms.Label()
        Me.PBApagarPesquisa = New System.Windows.Forms.PictureBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.LblDescSeccoes = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TxtProcurarSeccoes = New System.Windows.Forms.TextBox()
        Me.LblSelectSec = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LblBorder = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.LblSemTerminais2 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.DGVTerminais2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoServidorPP = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Posto2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LblSemTerminais1 = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.LblSeparador = New System.Windows.Forms.Label()
        Me.PBPos = New System.Windows.Forms.PictureBox()
        Me.LblNome2 = New System.Windows.Forms.Label()
        Me.LblTipo2 = New System.Windows.Forms.Label()
        Me.LblServer = New System.Windows.Forms.Label()
        Me.DGVTerminais1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoServidorP = New System.Windows.Forms.DataGridViewImageColumn()
        Me.TipoServidor22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cash_Desc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cash_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Estado = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Server = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Posto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.PBBal = New System.Windows.Forms.PictureBox()
        Me.LblServerBal = New System.Windows.Forms.Label()
        Me.LblNomeDes = New System.Windows.Forms.Label()
        Me.LblTipo = New System.Windows.Forms.Label()
        Me.LblIndicacao = New System.Windows.Forms.Label()
        Me.LblTexto = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.PnlDireito = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.DGVFamiliasPosto = New System.Windows.Forms.DataGridView()
        Me.CodFamilia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Enviar = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.NomeFamilia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodEmpresa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImagemFamilia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tipoiva = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FamiliaSelect = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.No_button = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Grupo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Btn_fnt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Btn_plt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Btn_rgb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Blacklist = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Enviar_Teclas = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Descricao2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tipo_produto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Categoria = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Seccao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Seccao2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Departamento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodPosto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.PBApagarPesquisaFamilias = New System.Windows.Forms.PictureBox()
        Me.PBLupa = New System.Windows.Forms.PictureBox()
        Me.TxtProcurarFamilias = New System.Windows.Forms.TextBox()
        Me.LblTodas = New System.Windows.Forms.Label()
        Me.PBChkVerF = New System.Windows.Forms.PictureBox()
        Me.LblIndicaCampos = New System.Windows.Forms.Label()
        Me.ChkTodas = New System.Windows.Forms.CheckBox()
        Me.LBLCDescricao = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.PnlSuperiorDepart = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.LblVisualizarEsq = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PnlSuperior.SuspendLayout()
        Me.PnlSuperiorBlack.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEsqPrincipal.SuspendLayout()
        CType(Me.DGVSeccoes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.PBMostrarCat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBApagarPesquisa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.DGVTerminais2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel16.SuspendLayout()
        CType(Me.PBPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVTerminais1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        CType(Me.PBBal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlDireito.SuspendLayout()
        Me.Panel12.SuspendLayout()
        CType(Me.DGVFamiliasPosto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel17.SuspendLayout()
        CType(Me.PBApagarPesquisaFamilias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBLupa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBChkVerF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.PnlSuperiorDepart.SuspendLayout()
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
        Me.LblNome.Text = "VISUALIZAÇÃO"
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
        Me.PnlSuperiorBlack.Controls.Add(Me.Button1)
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox4)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblCancelar)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBCancelar)
        Me.PnlSuperiorBlack.Controls.Add(Me.ShapeContainer5)
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox1)
        Me.PnlSuperiorBlack.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlSuperiorBlack.Location = New System.Drawing.Point(15, 542)
        Me.PnlSuperiorBlack.Name = "PnlSuperiorBlack"
        Me.PnlSuperiorBlack.Size = New System.Drawing.Size(1185, 58)
        Me.PnlSuperiorBlack.TabIndex = 106
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(374, 20)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(148, 28)
        Me.Button1.TabIndex = 176
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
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
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSReceberVer, Me.RSCancelarVer})
        Me.ShapeContainer5.Size = New System.Drawing.Size(1185, 58)
        Me.ShapeContainer5.TabIndex = 175
        Me.ShapeContainer5.TabStop = False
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
        Me.PictureBox1.Location = New System.Drawing.Point(22, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(118, 44)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 177
        Me.PictureBox1.TabStop = False
        '
        'PnlEsqPrincipal
        '
        Me.PnlEsqPrincipal.Controls.Add(Me.DGVSeccoes)
        Me.PnlEsqPrincipal.Controls.Add(Me.Panel8)
        Me.PnlEsqPrincipal.Controls.Add(Me.Panel5)
        Me.PnlEsqPrincipal.Dock = System.Windows.Forms.DockStyle.Left
        Me.PnlEsqPrincipal.Location = New System.Drawing.Point(15, 41)
        Me.PnlEsqPrincipal.Name = "PnlEsqPrincipal"
        Me.PnlEsqPrincipal.Size = New System.Drawing.Size(226, 501)
        Me.PnlEsqPrincipal.TabIndex = 163
        '
        'DGVSeccoes
        '
        Me.DGVSeccoes.AllowUserToAddRows = False
        Me.DGVSeccoes.AllowUserToDeleteRows = False
        Me.DGVSeccoes.AllowUserToResizeColumns = False
        Me.DGVSeccoes.AllowUserToResizeRows = False
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGVSeccoes.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.DGVSeccoes.BackgroundColor = System.Drawing.Color.White
        Me.DGVSeccoes.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVSeccoes.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVSeccoes.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.DGVSeccoes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVSeccoes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NomePosto, Me.Servidor, Me.TipoServer, Me.ID})
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVSeccoes.DefaultCellStyle = DataGridViewCellStyle15
        Me.DGVSeccoes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVSeccoes.GridColor = System.Drawing.Color.White
        Me.DGVSeccoes.Location = New System.Drawing.Point(0, 219)
        Me.DGVSeccoes.Name = "DGVSeccoes"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVSeccoes.RowHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.DGVSeccoes.RowHeadersVisible = False
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle17.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.DGVSeccoes.RowsDefaultCellStyle = DataGridViewCellStyle17
        Me.DGVSeccoes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVSeccoes.Size = New System.Drawing.Size(226, 258)
        Me.DGVSeccoes.TabIndex = 180
        Me.DGVSeccoes.TabStop = False
        '
        'NomePosto
        '
        Me.NomePosto.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NomePosto.DataPropertyName = "CASH_DESC"
        Me.NomePosto.HeaderText = "CASH_DESC"
        Me.NomePosto.Name = "NomePosto"
        '
        'Servidor
        '
        Me.Servidor.DataPropertyName = "Servidor"
        Me.Servidor.HeaderText = "Servidor"
        Me.Servidor.Name = "Servidor"
        Me.Servidor.Visible = False
        '
        'TipoServer
        '
        Me.TipoServer.DataPropertyName = "Codigo"
        Me.TipoServer.HeaderText = "Codigo"
        Me.TipoServer.Name = "TipoServer"
        Me.TipoServer.Visible = False
        '
        'ID
        '
        Me.ID.DataPropertyName = "Cash_ID"
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.Visible = False
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel8.Location = New System.Drawing.Point(0, 477)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(226, 24)
        Me.Panel8.TabIndex = 179
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.Controls.Add(Me.LblNLoja)
        Me.Panel5.Controls.Add(Me.PBMostrarCat)
        Me.Panel5.Controls.Add(Me.CmbLojas)
        Me.Panel5.Controls.Add(Me.Panel2)
        Me.Panel5.Controls.Add(Me.LblLojas3)
        Me.Panel5.Controls.Add(Me.LblLojas)
        Me.Panel5.Controls.Add(Me.LblLojasSelect)
        Me.Panel5.Controls.Add(Me.LblSeccoes)
        Me.Panel5.Controls.Add(Me.PBApagarPesquisa)
        Me.Panel5.Controls.Add(Me.Panel7)
        Me.Panel5.Controls.Add(Me.PictureBox2)
        Me.Panel5.Controls.Add(Me.TxtProcurarSeccoes)
        Me.Panel5.Controls.Add(Me.LblSelectSec)
        Me.Panel5.Controls.Add(Me.ShapeContainer2)
        Me.Panel5.Controls.Add(Me.LblBorder)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(226, 219)
        Me.Panel5.TabIndex = 160
        '
        'LblNLoja
        '
        Me.LblNLoja.BackColor = System.Drawing.Color.White
        Me.LblNLoja.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNLoja.Location = New System.Drawing.Point(20, 72)
        Me.LblNLoja.Name = "LblNLoja"
        Me.LblNLoja.Size = New System.Drawing.Size(164, 21)
        Me.LblNLoja.TabIndex = 182
        Me.LblNLoja.Text = "LOJA 01"
        Me.LblNLoja.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBMostrarCat
        '
        Me.PBMostrarCat.BackColor = System.Drawing.Color.White
        Me.PBMostrarCat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMostrarCat.Image = My.Resources.Resources.baixo_10x10
        Me.PBMostrarCat.Location = New System.Drawing.Point(187, 73)
        Me.PBMostrarCat.Name = "PBMostrarCat"
        Me.PBMostrarCat.Size = New System.Drawing.Size(20, 20)
        Me.PBMostrarCat.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMostrarCat.TabIndex = 180
        Me.PBMostrarCat.TabStop = False
        '
        'CmbLojas
        '
        Me.CmbLojas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmbLojas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbLojas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbLojas.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbLojas.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbLojas.Location = New System.Drawing.Point(20, 72)
        Me.CmbLojas.Name = "CmbLojas"
        Me.CmbLojas.Size = New System.Drawing.Size(188, 25)
        Me.CmbLojas.TabIndex = 176
        Me.CmbLojas.Tag = ""
        Me.CmbLojas.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel2.Location = New System.Drawing.Point(0, 124)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(226, 19)
        Me.Panel2.TabIndex = 178
        '
        'LblLojas3
        '
        Me.LblLojas3.AutoSize = True
        Me.LblLojas3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLojas3.Location = New System.Drawing.Point(9, 47)
        Me.LblLojas3.Name = "LblLojas3"
        Me.LblLojas3.Size = New System.Drawing.Size(40, 17)
        Me.LblLojas3.TabIndex = 171
        Me.LblLojas3.Text = "Lojas"
        '
        'LblLojas
        '
        Me.LblLojas.AutoSize = True
        Me.LblLojas.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLojas.Location = New System.Drawing.Point(6, 5)
        Me.LblLojas.Name = "LblLojas"
        Me.LblLojas.Size = New System.Drawing.Size(40, 17)
        Me.LblLojas.TabIndex = 169
        Me.LblLojas.Text = "Lojas"
        '
        'LblLojasSelect
        '
        Me.LblLojasSelect.AutoSize = True
        Me.LblLojasSelect.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLojasSelect.Location = New System.Drawing.Point(6, 21)
        Me.LblLojasSelect.Name = "LblLojasSelect"
        Me.LblLojasSelect.Size = New System.Drawing.Size(61, 15)
        Me.LblLojasSelect.TabIndex = 170
        Me.LblLojasSelect.Text = "Selecionar"
        '
        'LblSeccoes
        '
        Me.LblSeccoes.AutoSize = True
        Me.LblSeccoes.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSeccoes.Location = New System.Drawing.Point(10, 151)
        Me.LblSeccoes.Name = "LblSeccoes"
        Me.LblSeccoes.Size = New System.Drawing.Size(55, 17)
        Me.LblSeccoes.TabIndex = 0
        Me.LblSeccoes.Text = "Secções"
        '
        'PBApagarPesquisa
        '
        Me.PBApagarPesquisa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBApagarPesquisa.BackColor = System.Drawing.Color.White
        Me.PBApagarPesquisa.ErrorImage = Nothing
        Me.PBApagarPesquisa.Image = CType(resources.GetObject("PBApagarPesquisa.Image"), System.Drawing.Image)
        Me.PBApagarPesquisa.Location = New System.Drawing.Point(189, 154)
        Me.PBApagarPesquisa.Name = "PBApagarPesquisa"
        Me.PBApagarPesquisa.Size = New System.Drawing.Size(27, 27)
        Me.PBApagarPesquisa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBApagarPesquisa.TabIndex = 167
        Me.PBApagarPesquisa.TabStop = False
        Me.PBApagarPesquisa.Visible = False
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.LblDescSeccoes)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel7.Location = New System.Drawing.Point(0, 191)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(226, 28)
        Me.Panel7.TabIndex = 162
        '
        'LblDescSeccoes
        '
        Me.LblDescSeccoes.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescSeccoes.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LblDescSeccoes.Location = New System.Drawing.Point(9, 5)
        Me.LblDescSeccoes.Name = "LblDescSeccoes"
        Me.LblDescSeccoes.Size = New System.Drawing.Size(195, 19)
        Me.LblDescSeccoes.TabIndex = 7
        Me.LblDescSeccoes.Text = "Descrição"
        Me.LblDescSeccoes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(90, 154)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(30, 27)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 166
        Me.PictureBox2.TabStop = False
        '
        'TxtProcurarSeccoes
        '
        Me.TxtProcurarSeccoes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtProcurarSeccoes.BackColor = System.Drawing.Color.White
        Me.TxtProcurarSeccoes.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtProcurarSeccoes.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtProcurarSeccoes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtProcurarSeccoes.Location = New System.Drawing.Point(122, 159)
        Me.TxtProcurarSeccoes.Name = "TxtProcurarSeccoes"
        Me.TxtProcurarSeccoes.Size = New System.Drawing.Size(66, 16)
        Me.TxtProcurarSeccoes.TabIndex = 165
        Me.TxtProcurarSeccoes.TabStop = False
        Me.TxtProcurarSeccoes.Text = "Pesquisar"
        '
        'LblSelectSec
        '
        Me.LblSelectSec.AutoSize = True
        Me.LblSelectSec.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSelectSec.Location = New System.Drawing.Point(10, 167)
        Me.LblSelectSec.Name = "LblSelectSec"
        Me.LblSelectSec.Size = New System.Drawing.Size(61, 15)
        Me.LblSelectSec.TabIndex = 2
        Me.LblSelectSec.Text = "Selecionar"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape7})
        Me.ShapeContainer2.Size = New System.Drawing.Size(226, 219)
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
        Me.RectangleShape7.Location = New System.Drawing.Point(86, 151)
        Me.RectangleShape7.Name = "RectangleShape7"
        Me.RectangleShape7.Size = New System.Drawing.Size(133, 32)
        '
        'LblBorder
        '
        Me.LblBorder.BackColor = System.Drawing.Color.White
        Me.LblBorder.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblBorder.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBorder.Location = New System.Drawing.Point(15, 68)
        Me.LblBorder.Name = "LblBorder"
        Me.LblBorder.Size = New System.Drawing.Size(198, 30)
        Me.LblBorder.TabIndex = 181
        Me.LblBorder.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(241, 41)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(15, 501)
        Me.Panel1.TabIndex = 164
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Controls.Add(Me.LblSemTerminais2)
        Me.Panel6.Controls.Add(Me.Panel15)
        Me.Panel6.Controls.Add(Me.DGVTerminais2)
        Me.Panel6.Controls.Add(Me.LblSemTerminais1)
        Me.Panel6.Controls.Add(Me.Panel16)
        Me.Panel6.Controls.Add(Me.DGVTerminais1)
        Me.Panel6.Controls.Add(Me.Panel9)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel6.Location = New System.Drawing.Point(256, 41)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(376, 501)
        Me.Panel6.TabIndex = 165
        '
        'LblSemTerminais2
        '
        Me.LblSemTerminais2.BackColor = System.Drawing.Color.White
        Me.LblSemTerminais2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSemTerminais2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LblSemTerminais2.Location = New System.Drawing.Point(0, 315)
        Me.LblSemTerminais2.Name = "LblSemTerminais2"
        Me.LblSemTerminais2.Size = New System.Drawing.Size(376, 161)
        Me.LblSemTerminais2.TabIndex = 228
        Me.LblSemTerminais2.Text = "Não existem terminais"
        Me.LblSemTerminais2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblSemTerminais2.Visible = False
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel15.Location = New System.Drawing.Point(0, 477)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(376, 24)
        Me.Panel15.TabIndex = 180
        '
        'DGVTerminais2
        '
        Me.DGVTerminais2.AllowUserToAddRows = False
        Me.DGVTerminais2.AllowUserToDeleteRows = False
        Me.DGVTerminais2.AllowUserToResizeColumns = False
        Me.DGVTerminais2.AllowUserToResizeRows = False
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.DGVTerminais2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle18
        Me.DGVTerminais2.BackgroundColor = System.Drawing.Color.White
        Me.DGVTerminais2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVTerminais2.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVTerminais2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGVTerminais2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVTerminais2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.TipoServidorPP, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewImageColumn2, Me.DataGridViewTextBoxColumn7, Me.Posto2})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVTerminais2.DefaultCellStyle = DataGridViewCellStyle2
        Me.DGVTerminais2.Dock = System.Windows.Forms.DockStyle.Top
        Me.DGVTerminais2.GridColor = System.Drawing.Color.White
        Me.DGVTerminais2.Location = New System.Drawing.Point(0, 314)
        Me.DGVTerminais2.Name = "DGVTerminais2"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVTerminais2.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DGVTerminais2.RowHeadersVisible = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle4.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.DGVTerminais2.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DGVTerminais2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVTerminais2.Size = New System.Drawing.Size(376, 163)
        Me.DGVTerminais2.TabIndex = 228
        Me.DGVTerminais2.TabStop = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 40
        '
        'TipoServidorPP
        '
        Me.TipoServidorPP.DataPropertyName = "TipoServidor"
        Me.TipoServidorPP.HeaderText = "TipoServidorP"
        Me.TipoServidorPP.Image = My.Resources.Resources.Balanca_Servidor_16x16_Preto
        Me.TipoServidorPP.Name = "TipoServidorPP"
        Me.TipoServidorPP.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TipoServidorPP.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.TipoServidorPP.Width = 30
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "TipoServidor2"
        Me.DataGridViewTextBoxColumn3.HeaderText = "TipoServidor2"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn3.Visible = False
        Me.DataGridViewTextBoxColumn3.Width = 70
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Column2"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 20
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Cash_Desc"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Cash_Desc"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Cash_ID"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Cash_ID"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewImageColumn2
        '
        Me.DataGridViewImageColumn2.DataPropertyName = "OnOff"
        Me.DataGridViewImageColumn2.HeaderText = "Estado"
        Me.DataGridViewImageColumn2.Image = My.Resources.Resources.ativo_on_12x12
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewImageColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewImageColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Servidor"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Servidor"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'Posto2
        '
        Me.Posto2.DataPropertyName = "Posto"
        Me.Posto2.HeaderText = "Posto"
        Me.Posto2.Name = "Posto2"
        Me.Posto2.Visible = False
        '
        'LblSemTerminais1
        '
        Me.LblSemTerminais1.BackColor = System.Drawing.Color.White
        Me.LblSemTerminais1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSemTerminais1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LblSemTerminais1.Location = New System.Drawing.Point(0, 108)
        Me.LblSemTerminais1.Name = "LblSemTerminais1"
        Me.LblSemTerminais1.Size = New System.Drawing.Size(376, 155)
        Me.LblSemTerminais1.TabIndex = 227
        Me.LblSemTerminais1.Text = "Não existem terminais"
        Me.LblSemTerminais1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblSemTerminais1.Visible = False
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.White
        Me.Panel16.Controls.Add(Me.LblSeparador)
        Me.Panel16.Controls.Add(Me.PBPos)
        Me.Panel16.Controls.Add(Me.LblNome2)
        Me.Panel16.Controls.Add(Me.LblTipo2)
        Me.Panel16.Controls.Add(Me.LblServer)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel16.Location = New System.Drawing.Point(0, 265)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(376, 49)
        Me.Panel16.TabIndex = 222
        '
        'LblSeparador
        '
        Me.LblSeparador.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblSeparador.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSeparador.ForeColor = System.Drawing.Color.Silver
        Me.LblSeparador.Location = New System.Drawing.Point(-415, -8)
        Me.LblSeparador.Name = "LblSeparador"
        Me.LblSeparador.Size = New System.Drawing.Size(1206, 10)
        Me.LblSeparador.TabIndex = 181
        Me.LblSeparador.Text = resources.GetString("LblSeparador.Text")
        '
        'PBPos
        '
        Me.PBPos.BackColor = System.Drawing.Color.White
        Me.PBPos.ErrorImage = Nothing
        Me.PBPos.Image = My.Resources.Resources.POS_servidor_16x16_Preto
        Me.PBPos.Location = New System.Drawing.Point(16, 18)
        Me.PBPos.Name = "PBPos"
        Me.PBPos.Size = New System.Drawing.Size(27, 27)
        Me.PBPos.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBPos.TabIndex = 171
        Me.PBPos.TabStop = False
        '
        'LblNome2
        '
        Me.LblNome2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNome2.Location = New System.Drawing.Point(105, 3)
        Me.LblNome2.Name = "LblNome2"
        Me.LblNome2.Size = New System.Drawing.Size(212, 19)
        Me.LblNome2.TabIndex = 173
        Me.LblNome2.Text = "Nome"
        Me.LblNome2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTipo2
        '
        Me.LblTipo2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTipo2.Location = New System.Drawing.Point(6, 2)
        Me.LblTipo2.Name = "LblTipo2"
        Me.LblTipo2.Size = New System.Drawing.Size(47, 16)
        Me.LblTipo2.TabIndex = 172
        Me.LblTipo2.Text = "Tipo"
        Me.LblTipo2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblServer
        '
        Me.LblServer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblServer.Location = New System.Drawing.Point(105, 22)
        Me.LblServer.Name = "LblServer"
        Me.LblServer.Size = New System.Drawing.Size(177, 18)
        Me.LblServer.TabIndex = 170
        Me.LblServer.Text = "da Loja"
        Me.LblServer.Visible = False
        '
        'DGVTerminais1
        '
        Me.DGVTerminais1.AllowUserToAddRows = False
        Me.DGVTerminais1.AllowUserToDeleteRows = False
        Me.DGVTerminais1.AllowUserToResizeColumns = False
        Me.DGVTerminais1.AllowUserToResizeRows = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.DGVTerminais1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DGVTerminais1.BackgroundColor = System.Drawing.Color.White
        Me.DGVTerminais1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVTerminais1.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVTerminais1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DGVTerminais1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVTerminais1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.TipoServidorP, Me.TipoServidor22, Me.Column2, Me.Cash_Desc, Me.Cash_ID, Me.Estado, Me.Server, Me.Posto})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVTerminais1.DefaultCellStyle = DataGridViewCellStyle7
        Me.DGVTerminais1.Dock = System.Windows.Forms.DockStyle.Top
        Me.DGVTerminais1.GridColor = System.Drawing.Color.White
        Me.DGVTerminais1.Location = New System.Drawing.Point(0, 108)
        Me.DGVTerminais1.Name = "DGVTerminais1"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVTerminais1.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DGVTerminais1.RowHeadersVisible = False
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle9.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.DGVTerminais1.RowsDefaultCellStyle = DataGridViewCellStyle9
        Me.DGVTerminais1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVTerminais1.Size = New System.Drawing.Size(376, 157)
        Me.DGVTerminais1.TabIndex = 221
        Me.DGVTerminais1.TabStop = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 40
        '
        'TipoServidorP
        '
        Me.TipoServidorP.DataPropertyName = "TipoServidor"
        Me.TipoServidorP.HeaderText = "TipoServidorP"
        Me.TipoServidorP.Image = My.Resources.Resources.Balanca_Servidor_16x16_Preto
        Me.TipoServidorP.Name = "TipoServidorP"
        Me.TipoServidorP.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TipoServidorP.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.TipoServidorP.Width = 30
        '
        'TipoServidor22
        '
        Me.TipoServidor22.DataPropertyName = "TipoServidor2"
        Me.TipoServidor22.HeaderText = "TipoServidor2"
        Me.TipoServidor22.Name = "TipoServidor22"
        Me.TipoServidor22.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TipoServidor22.Visible = False
        Me.TipoServidor22.Width = 70
        '
        'Column2
        '
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 20
        '
        'Cash_Desc
        '
        Me.Cash_Desc.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Cash_Desc.DataPropertyName = "Cash_Desc"
        Me.Cash_Desc.HeaderText = "Cash_Desc"
        Me.Cash_Desc.Name = "Cash_Desc"
        '
        'Cash_ID
        '
        Me.Cash_ID.DataPropertyName = "Cash_ID"
        Me.Cash_ID.HeaderText = "Cash_ID"
        Me.Cash_ID.Name = "Cash_ID"
        '
        'Estado
        '
        Me.Estado.DataPropertyName = "OnOff"
        Me.Estado.HeaderText = "Estado"
        Me.Estado.Image = My.Resources.Resources.ativo_on_12x12
        Me.Estado.Name = "Estado"
        Me.Estado.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Estado.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Estado.Visible = False
        '
        'Server
        '
        Me.Server.DataPropertyName = "Servidor"
        Me.Server.HeaderText = "Servidor"
        Me.Server.Name = "Server"
        Me.Server.Visible = False
        '
        'Posto
        '
        Me.Posto.DataPropertyName = "Posto"
        Me.Posto.HeaderText = "Posto"
        Me.Posto.Name = "Posto"
        Me.Posto.Visible = False
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.White
        Me.Panel9.Controls.Add(Me.Panel10)
        Me.Panel9.Controls.Add(Me.LblIndicacao)
        Me.Panel9.Controls.Add(Me.LblTexto)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(376, 108)
        Me.Panel9.TabIndex = 160
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.PBBal)
        Me.Panel10.Controls.Add(Me.LblServerBal)
        Me.Panel10.Controls.Add(Me.LblNomeDes)
        Me.Panel10.Controls.Add(Me.LblTipo)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel10.Location = New System.Drawing.Point(0, 59)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(376, 49)
        Me.Panel10.TabIndex = 162
        '
        'PBBal
        '
        Me.PBBal.BackColor = System.Drawing.Color.White
        Me.PBBal.ErrorImage = Nothing
        Me.PBBal.Image = My.Resources.Resources.Balanca_Servidor_16x16_Preto
        Me.PBBal.Location = New System.Drawing.Point(16, 22)
        Me.PBBal.Name = "PBBal"
        Me.PBBal.Size = New System.Drawing.Size(27, 27)
        Me.PBBal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBBal.TabIndex = 170
        Me.PBBal.TabStop = False
        '
        'LblServerBal
        '
        Me.LblServerBal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblServerBal.Location = New System.Drawing.Point(105, 24)
        Me.LblServerBal.Name = "LblServerBal"
        Me.LblServerBal.Size = New System.Drawing.Size(177, 18)
        Me.LblServerBal.TabIndex = 169
        Me.LblServerBal.Text = "da Loja"
        Me.LblServerBal.Visible = False
        '
        'LblNomeDes
        '
        Me.LblNomeDes.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomeDes.Location = New System.Drawing.Point(105, 5)
        Me.LblNomeDes.Name = "LblNomeDes"
        Me.LblNomeDes.Size = New System.Drawing.Size(212, 19)
        Me.LblNomeDes.TabIndex = 9
        Me.LblNomeDes.Text = "Nome"
        Me.LblNomeDes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTipo
        '
        Me.LblTipo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTipo.Location = New System.Drawing.Point(6, 5)
        Me.LblTipo.Name = "LblTipo"
        Me.LblTipo.Size = New System.Drawing.Size(47, 19)
        Me.LblTipo.TabIndex = 8
        Me.LblTipo.Text = "Tipo"
        Me.LblTipo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblIndicacao
        '
        Me.LblIndicacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIndicacao.Location = New System.Drawing.Point(6, 24)
        Me.LblIndicacao.Name = "LblIndicacao"
        Me.LblIndicacao.Size = New System.Drawing.Size(247, 21)
        Me.LblIndicacao.TabIndex = 2
        Me.LblIndicacao.Text = "Selecione o servidor"
        '
        'LblTexto
        '
        Me.LblTexto.AutoSize = True
        Me.LblTexto.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTexto.Location = New System.Drawing.Point(6, 8)
        Me.LblTexto.Name = "LblTexto"
        Me.LblTexto.Size = New System.Drawing.Size(113, 17)
        Me.LblTexto.TabIndex = 0
        Me.LblTexto.Text = "Lista de Balanças"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel11.Location = New System.Drawing.Point(632, 41)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(15, 501)
        Me.Panel11.TabIndex = 166
        '
        'PnlDireito
        '
        Me.PnlDireito.Controls.Add(Me.Panel12)
        Me.PnlDireito.Controls.Add(Me.PnlSuperiorDepart)
        Me.PnlDireito.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlDireito.Location = New System.Drawing.Point(647, 41)
        Me.PnlDireito.Name = "PnlDireito"
        Me.PnlDireito.Size = New System.Drawing.Size(553, 501)
        Me.PnlDireito.TabIndex = 167
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.White
        Me.Panel12.Controls.Add(Me.DGVFamiliasPosto)
        Me.Panel12.Controls.Add(Me.Panel17)
        Me.Panel12.Controls.Add(Me.Panel4)
        Me.Panel12.Controls.Add(Me.Panel13)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(0, 59)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(553, 442)
        Me.Panel12.TabIndex = 163
        '
        'DGVFamiliasPosto
        '
        Me.DGVFamiliasPosto.AllowUserToAddRows = False
        Me.DGVFamiliasPosto.AllowUserToDeleteRows = False
        Me.DGVFamiliasPosto.AllowUserToResizeColumns = False
        Me.DGVFamiliasPosto.AllowUserToResizeRows = False
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGVFamiliasPosto.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle10
        Me.DGVFamiliasPosto.BackgroundColor = System.Drawing.Color.White
        Me.DGVFamiliasPosto.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVFamiliasPosto.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVFamiliasPosto.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.DGVFamiliasPosto.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVFamiliasPosto.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodFamilia, Me.Enviar, Me.NomeFamilia, Me.CodEmpresa, Me.ImagemFamilia, Me.Tipoiva, Me.FamiliaSelect, Me.No_button, Me.Grupo, Me.Btn_fnt, Me.Btn_plt, Me.Btn_rgb, Me.Blacklist, Me.Enviar_Teclas, Me.Column1, Me.Descricao2, Me.Tipo_produto, Me.Categoria, Me.Seccao, Me.Seccao2, Me.Departamento, Me.CodPosto})
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVFamiliasPosto.DefaultCellStyle = DataGridViewCellStyle12
        Me.DGVFamiliasPosto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVFamiliasPosto.GridColor = System.Drawing.Color.White
        Me.DGVFamiliasPosto.Location = New System.Drawing.Point(0, 84)
        Me.DGVFamiliasPosto.Name = "DGVFamiliasPosto"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVFamiliasPosto.RowHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.DGVFamiliasPosto.RowHeadersVisible = False
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle20.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.DGVFamiliasPosto.RowsDefaultCellStyle = DataGridViewCellStyle20
        Me.DGVFamiliasPosto.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVFamiliasPosto.Size = New System.Drawing.Size(538, 334)
        Me.DGVFamiliasPosto.TabIndex = 207
        Me.DGVFamiliasPosto.TabStop = False
        '
        'CodFamilia
        '
        Me.CodFamilia.DataPropertyName = "CodFamilia"
        Me.CodFamilia.HeaderText = "CodFamilia"
        Me.CodFamilia.Name = "CodFamilia"
        Me.CodFamilia.Width = 5
        '
        'Enviar
        '
        Me.Enviar.DataPropertyName = "Enviar"
        Me.Enviar.HeaderText = "Enviar"
        Me.Enviar.Name = "Enviar"
        Me.Enviar.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Enviar.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Enviar.Width = 35
        '
        'NomeFamilia
        '
        Me.NomeFamilia.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NomeFamilia.DataPropertyName = "NomeFamilia"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Segoe UI", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NomeFamilia.DefaultCellStyle = DataGridViewCellStyle21
        Me.NomeFamilia.FillWeight = 158.3821!
        Me.NomeFamilia.HeaderText = "Família"
        Me.NomeFamilia.Name = "NomeFamilia"
        '
        'CodEmpresa
        '
        Me.CodEmpresa.DataPropertyName = "CodEmpresa"
        Me.CodEmpresa.HeaderText = "CodEmpresa"
        Me.CodEmpresa.Name = "CodEmpresa"
        Me.CodEmpresa.Visible = False
        '
        'ImagemFamilia
        '
        Me.ImagemFamilia.HeaderText = "ImagemFamilia"
        Me.ImagemFamilia.Name = "ImagemFamilia"
        Me.ImagemFamilia.Visible = False
        '
        'Tipoiva
        '
        Me.Tipoiva.HeaderText = "Tipoiva"
        Me.Tipoiva.Name = "Tipoiva"
        Me.Tipoiva.Visible = False
        '
        'FamiliaSelect
        '
        Me.FamiliaSelect.HeaderText = "FamiliaSelect"
        Me.FamiliaSelect.Name = "FamiliaSelect"
        Me.FamiliaSelect.Visible = False
        '
        'No_button
        '
        Me.No_button.HeaderText = "No_button"
        Me.No_button.Name = "No_button"
        Me.No_button.Visible = False
        '
        'Grupo
        '
        Me.Grupo.HeaderText = "Grupo"
        Me.Grupo.Name = "Grupo"
        Me.Grupo.Visible = False
        '
        'Btn_fnt
        '
        Me.Btn_fnt.HeaderText = "Btn_fnt"
        Me.Btn_fnt.Name = "Btn_fnt"
        Me.Btn_fnt.Visible = False
        '
        'Btn_plt
        '
        Me.Btn_plt.HeaderText = "Btn_plt"
        Me.Btn_plt.Name = "Btn_plt"
        Me.Btn_plt.Visible = False
        '
        'Btn_rgb
        '
        Me.Btn_rgb.HeaderText = "Btn_rgb"
        Me.Btn_rgb.Name = "Btn_rgb"
        Me.Btn_rgb.Visible = False
        '
        'Blacklist
        '
        Me.Blacklist.HeaderText = "Blacklist"
        Me.Blacklist.Name = "Blacklist"
        Me.Blacklist.Visible = False
        '
        'Enviar_Teclas
        '
        Me.Enviar_Teclas.HeaderText = "Enviar_Teclas"
        Me.Enviar_Teclas.Name = "Enviar_Teclas"
        Me.Enviar_Teclas.Visible = False
        '
        'Column1
        '
        Me.Column1.FillWeight = 200.0!
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Image = My.Resources.Resources.eliminar_12x12_Dark
        Me.Column1.Name = "Column1"
        Me.Column1.Visible = False
        Me.Column1.Width = 35
        '
        'Descricao2
        '
        Me.Descricao2.DataPropertyName = "Descricao2"
        Me.Descricao2.HeaderText = "Descricao2"
        Me.Descricao2.Name = "Descricao2"
        Me.Descricao2.Visible = False
        '
        'Tipo_produto
        '
        Me.Tipo_produto.DataPropertyName = "Tipo_produto"
        Me.Tipo_produto.HeaderText = "Tipo_produto"
        Me.Tipo_produto.Name = "Tipo_produto"
        Me.Tipo_produto.Visible = False
        '
        'Categoria
        '
        Me.Categoria.DataPropertyName = "Categoria"
        Me.Categoria.HeaderText = "Categoria"
        Me.Categoria.Name = "Categoria"
        Me.Categoria.Visible = False
        '
        'Seccao
        '
        Me.Seccao.DataPropertyName = "Seccao"
        Me.Seccao.HeaderText = "Seccao"
        Me.Seccao.Name = "Seccao"
        Me.Seccao.Visible = False
        '
        'Seccao2
        '
        Me.Seccao2.DataPropertyName = "Seccao2"
        Me.Seccao2.HeaderText = "Seccao2"
        Me.Seccao2.Name = "Seccao2"
        Me.Seccao2.Visible = False
        '
        'Departamento
        '
        Me.Departamento.DataPropertyName = "Departamento"
        Me.Departamento.HeaderText = "Departamento"
        Me.Departamento.Name = "Departamento"
        Me.Departamento.Visible = False
        '
        'CodPosto
        '
        Me.CodPosto.DataPropertyName = "CodPosto"
        Me.CodPosto.HeaderText = "CodPosto"
        Me.CodPosto.Name = "CodPosto"
        Me.CodPosto.Visible = False
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.White
        Me.Panel17.Controls.Add(Me.PBApagarPesquisaFamilias)
        Me.Panel17.Controls.Add(Me.PBLupa)
        Me.Panel17.Controls.Add(Me.TxtProcurarFamilias)
        Me.Panel17.Controls.Add(Me.LblTodas)
        Me.Panel17.Controls.Add(Me.PBChkVerF)
        Me.Panel17.Controls.Add(Me.LblIndicaCampos)
        Me.Panel17.Controls.Add(Me.ChkTodas)
        Me.Panel17.Controls.Add(Me.LBLCDescricao)
        Me.Panel17.Controls.Add(Me.Label1)
        Me.Panel17.Controls.Add(Me.ShapeContainer1)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(538, 84)
        Me.Panel17.TabIndex = 206
        '
        'PBApagarPesquisaFamilias
        '
        Me.PBApagarPesquisaFamilias.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBApagarPesquisaFamilias.BackColor = System.Drawing.Color.White
        Me.PBApagarPesquisaFamilias.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBApagarPesquisaFamilias.ErrorImage = Nothing
        Me.PBApagarPesquisaFamilias.Image = CType(resources.GetObject("PBApagarPesquisaFamilias.Image"), System.Drawing.Image)
        Me.PBApagarPesquisaFamilias.Location = New System.Drawing.Point(488, 32)
        Me.PBApagarPesquisaFamilias.Name = "PBApagarPesquisaFamilias"
        Me.PBApagarPesquisaFamilias.Size = New System.Drawing.Size(27, 27)
        Me.PBApagarPesquisaFamilias.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBApagarPesquisaFamilias.TabIndex = 211
        Me.PBApagarPesquisaFamilias.TabStop = False
        Me.PBApagarPesquisaFamilias.Visible = False
        '
        'PBLupa
        '
        Me.PBLupa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBLupa.BackColor = System.Drawing.Color.White
        Me.PBLupa.Image = CType(resources.GetObject("PBLupa.Image"), System.Drawing.Image)
        Me.PBLupa.Location = New System.Drawing.Point(353, 32)
        Me.PBLupa.Name = "PBLupa"
        Me.PBLupa.Size = New System.Drawing.Size(30, 27)
        Me.PBLupa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBLupa.TabIndex = 210
        Me.PBLupa.TabStop = False
        '
        'TxtProcurarFamilias
        '
        Me.TxtProcurarFamilias.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtProcurarFamilias.BackColor = System.Drawing.Color.White
        Me.TxtProcurarFamilias.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtProcurarFamilias.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtProcurarFamilias.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtProcurarFamilias.Location = New System.Drawing.Point(386, 38)
        Me.TxtProcurarFamilias.Name = "TxtProcurarFamilias"
        Me.TxtProcurarFamilias.Size = New System.Drawing.Size(97, 15)
        Me.TxtProcurarFamilias.TabIndex = 209
        Me.TxtProcurarFamilias.TabStop = False
        Me.TxtProcurarFamilias.Text = "Pesquisar"
        '
        'LblTodas
        '
        Me.LblTodas.AutoSize = True
        Me.LblTodas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTodas.Location = New System.Drawing.Point(29, 32)
        Me.LblTodas.Name = "LblTodas"
        Me.LblTodas.Size = New System.Drawing.Size(95, 15)
        Me.LblTodas.TabIndex = 208
        Me.LblTodas.Text = "Selecionar Todas"
        '
        'PBChkVerF
        '
        Me.PBChkVerF.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PBChkVerF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBChkVerF.ErrorImage = Nothing
        Me.PBChkVerF.Image = My.Resources.Resources.check_10x10_White
        Me.PBChkVerF.Location = New System.Drawing.Point(11, 33)
        Me.PBChkVerF.Name = "PBChkVerF"
        Me.PBChkVerF.Size = New System.Drawing.Size(13, 13)
        Me.PBChkVerF.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBChkVerF.TabIndex = 206
        Me.PBChkVerF.TabStop = False
        Me.PBChkVerF.Visible = False
        '
        'LblIndicaCampos
        '
        Me.LblIndicaCampos.AutoSize = True
        Me.LblIndicaCampos.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIndicaCampos.Location = New System.Drawing.Point(0, 6)
        Me.LblIndicaCampos.Name = "LblIndicaCampos"
        Me.LblIndicaCampos.Size = New System.Drawing.Size(281, 17)
        Me.LblIndicaCampos.TabIndex = 207
        Me.LblIndicaCampos.Text = "Selecione as famílias que pretende esconder"
        '
        'ChkTodas
        '
        Me.ChkTodas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChkTodas.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkTodas.Location = New System.Drawing.Point(11, 31)
        Me.ChkTodas.Name = "ChkTodas"
        Me.ChkTodas.Size = New System.Drawing.Size(21, 19)
        Me.ChkTodas.TabIndex = 205
        Me.ChkTodas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkTodas.UseVisualStyleBackColor = True
        '
        'LBLCDescricao
        '
        Me.LBLCDescricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLCDescricao.Location = New System.Drawing.Point(54, 62)
        Me.LBLCDescricao.Name = "LBLCDescricao"
        Me.LBLCDescricao.Size = New System.Drawing.Size(233, 19)
        Me.LBLCDescricao.TabIndex = 204
        Me.LBLCDescricao.Text = "Descrição"
        Me.LBLCDescricao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 1
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(538, 84)
        Me.ShapeContainer1.TabIndex = 212
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RectangleShape1.BackColor = System.Drawing.Color.White
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape1.CornerRadius = 5
        Me.RectangleShape1.Location = New System.Drawing.Point(348, 30)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(172, 31)
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(0, 418)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(538, 24)
        Me.Panel4.TabIndex = 198
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(0, 13)
        Me.Label4.TabIndex = 1
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel13.Location = New System.Drawing.Point(538, 0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(15, 442)
        Me.Panel13.TabIndex = 197
        '
        'PnlSuperiorDepart
        '
        Me.PnlSuperiorDepart.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.PnlSuperiorDepart.Controls.Add(Me.Panel14)
        Me.PnlSuperiorDepart.Controls.Add(Me.LblVisualizarEsq)
        Me.PnlSuperiorDepart.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperiorDepart.Location = New System.Drawing.Point(0, 0)
        Me.PnlSuperiorDepart.Name = "PnlSuperiorDepart"
        Me.PnlSuperiorDepart.Size = New System.Drawing.Size(553, 59)
        Me.PnlSuperiorDepart.TabIndex = 162
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel14.Location = New System.Drawing.Point(538, 0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(15, 59)
        Me.Panel14.TabIndex = 198
        '
        'LblVisualizarEsq
        '
        Me.LblVisualizarEsq.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.LblVisualizarEsq.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVisualizarEsq.ForeColor = System.Drawing.Color.White
        Me.LblVisualizarEsq.Location = New System.Drawing.Point(6, 14)
        Me.LblVisualizarEsq.Name = "LblVisualizarEsq"
        Me.LblVisualizarEsq.Size = New System.Drawing.Size(296, 29)
        Me.LblVisualizarEsq.TabIndex = 100
        Me.LblVisualizarEsq.Text = "Editar Famílias a visualizar"
        Me.LblVisualizarEsq.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'FrmVisualizacao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1200, 600)
        Me.Controls.Add(Me.PnlDireito)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PnlEsqPrincipal)
        Me.Controls.Add(Me.PnlSuperiorBlack)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.PnlSuperior)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmVisualizacao"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmVisualizacao"
        Me.PnlSuperior.ResumeLayout(False)
        Me.PnlSuperiorBlack.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEsqPrincipal.ResumeLayout(False)
        CType(Me.DGVSeccoes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PBMostrarCat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBApagarPesquisa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        CType(Me.DGVTerminais2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel16.ResumeLayout(False)
        CType(Me.PBPos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVTerminais1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        CType(Me.PBBal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlDireito.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        CType(Me.DGVFamiliasPosto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        CType(Me.PBApagarPesquisaFamilias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBLupa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBChkVerF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.PnlSuperiorDepart.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
