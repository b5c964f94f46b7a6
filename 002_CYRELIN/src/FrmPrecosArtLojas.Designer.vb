<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPrecosArtLojas
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPrecosArtLojas))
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
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PnlSuperior = New System.Windows.Forms.Panel()
        Me.LblLojasDesi = New System.Windows.Forms.Label()
        Me.LblArtDesi = New System.Windows.Forms.Label()
        Me.LblNome = New System.Windows.Forms.Label()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSLojas = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSArtigos = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.PnlSuperiorBlack = New System.Windows.Forms.Panel()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.LblEnviar = New System.Windows.Forms.Label()
        Me.PBEnviar = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.LblCancelar = New System.Windows.Forms.Label()
        Me.PBCancelar = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSReceberVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCancelarVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlEsqPrincipal = New System.Windows.Forms.Panel()
        Me.DGVLojas = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.PBChkVerF = New System.Windows.Forms.PictureBox()
        Me.ChkTodas = New System.Windows.Forms.CheckBox()
        Me.DGVFamilias = New System.Windows.Forms.DataGridView()
        Me.CodFamilia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodEmpresa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomeFamilia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Enviar = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PBApagarPesquisa = New System.Windows.Forms.PictureBox()
        Me.PBLupa = New System.Windows.Forms.PictureBox()
        Me.TxtProcurarFamilias = New System.Windows.Forms.TextBox()
        Me.LblFamilias = New System.Windows.Forms.Label()
        Me.LblFiltrar = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LblLojas = New System.Windows.Forms.Label()
        Me.LblSelectSec = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.LblSeparador = New System.Windows.Forms.Label()
        Me.LblPreco4 = New System.Windows.Forms.Label()
        Me.LblPreco3 = New System.Windows.Forms.Label()
        Me.LblPreco2 = New System.Windows.Forms.Label()
        Me.LblPreco1 = New System.Windows.Forms.Label()
        Me.LblNomeLojaSelect = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.LblArtigos = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.LblPrecoLoja = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.LblVarFixo = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.LblVarPercentagem = New System.Windows.Forms.Label()
        Me.LblPBase = New System.Windows.Forms.Label()
        Me.LblDescricao = New System.Windows.Forms.Label()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.DGVArtigos = New System.Windows.Forms.DataGridView()
        Me.Codigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Designacao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Flg_Preco = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PnlSuperior.SuspendLayout()
        Me.PnlSuperiorBlack.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEnviar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEsqPrincipal.SuspendLayout()
        CType(Me.DGVLojas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.PBChkVerF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVFamilias, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.PBApagarPesquisa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBLupa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVArtigos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(0, 47)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(15, 495)
        Me.Panel3.TabIndex = 199
        '
        'PnlSuperior
        '
        Me.PnlSuperior.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.PnlSuperior.Controls.Add(Me.LblLojasDesi)
        Me.PnlSuperior.Controls.Add(Me.LblArtDesi)
        Me.PnlSuperior.Controls.Add(Me.LblNome)
        Me.PnlSuperior.Controls.Add(Me.ShapeContainer3)
        Me.PnlSuperior.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperior.Location = New System.Drawing.Point(0, 0)
        Me.PnlSuperior.Name = "PnlSuperior"
        Me.PnlSuperior.Size = New System.Drawing.Size(1185, 47)
        Me.PnlSuperior.TabIndex = 198
        '
        'LblLojasDesi
        '
        Me.LblLojasDesi.BackColor = System.Drawing.Color.Black
        Me.LblLojasDesi.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLojasDesi.ForeColor = System.Drawing.Color.White
        Me.LblLojasDesi.Location = New System.Drawing.Point(439, 12)
        Me.LblLojasDesi.Name = "LblLojasDesi"
        Me.LblLojasDesi.Size = New System.Drawing.Size(101, 22)
        Me.LblLojasDesi.TabIndex = 94
        Me.LblLojasDesi.Text = "LOJAS"
        Me.LblLojasDesi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblArtDesi
        '
        Me.LblArtDesi.BackColor = System.Drawing.Color.White
        Me.LblArtDesi.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblArtDesi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LblArtDesi.Location = New System.Drawing.Point(317, 12)
        Me.LblArtDesi.Name = "LblArtDesi"
        Me.LblArtDesi.Size = New System.Drawing.Size(101, 22)
        Me.LblArtDesi.TabIndex = 93
        Me.LblArtDesi.Text = "ARTIGOS"
        Me.LblArtDesi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.LblNome.Text = "PREÇOS"
        Me.LblNome.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSLojas, Me.RSArtigos})
        Me.ShapeContainer3.Size = New System.Drawing.Size(1185, 47)
        Me.ShapeContainer3.TabIndex = 92
        Me.ShapeContainer3.TabStop = False
        '
        'RSLojas
        '
        Me.RSLojas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSLojas.BackColor = System.Drawing.Color.Black
        Me.RSLojas.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSLojas.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSLojas.CornerRadius = 5
        Me.RSLojas.Location = New System.Drawing.Point(432, 8)
        Me.RSLojas.Name = "RSLojas"
        Me.RSLojas.Size = New System.Drawing.Size(113, 31)
        '
        'RSArtigos
        '
        Me.RSArtigos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSArtigos.BackColor = System.Drawing.Color.White
        Me.RSArtigos.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSArtigos.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSArtigos.CornerRadius = 5
        Me.RSArtigos.Location = New System.Drawing.Point(311, 8)
        Me.RSArtigos.Name = "RSArtigos"
        Me.RSArtigos.Size = New System.Drawing.Size(113, 31)
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel13.Location = New System.Drawing.Point(1185, 0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(15, 542)
        Me.Panel13.TabIndex = 201
        '
        'PnlSuperiorBlack
        '
        Me.PnlSuperiorBlack.BackColor = System.Drawing.Color.White
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox9)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblEnviar)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBEnviar)
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox4)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblCancelar)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBCancelar)
        Me.PnlSuperiorBlack.Controls.Add(Me.ShapeContainer5)
        Me.PnlSuperiorBlack.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlSuperiorBlack.Location = New System.Drawing.Point(0, 542)
        Me.PnlSuperiorBlack.Name = "PnlSuperiorBlack"
        Me.PnlSuperiorBlack.Size = New System.Drawing.Size(1200, 58)
        Me.PnlSuperiorBlack.TabIndex = 200
        '
        'PictureBox9
        '
        Me.PictureBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox9.BackColor = System.Drawing.Color.White
        Me.PictureBox9.ErrorImage = Nothing
        Me.PictureBox9.Image = My.Resources.Resources.enviar_16x16
        Me.PictureBox9.Location = New System.Drawing.Point(1079, 20)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox9.TabIndex = 178
        Me.PictureBox9.TabStop = False
        '
        'LblEnviar
        '
        Me.LblEnviar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblEnviar.BackColor = System.Drawing.Color.White
        Me.LblEnviar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblEnviar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEnviar.ForeColor = System.Drawing.Color.Black
        Me.LblEnviar.Location = New System.Drawing.Point(1095, 20)
        Me.LblEnviar.Name = "LblEnviar"
        Me.LblEnviar.Size = New System.Drawing.Size(71, 19)
        Me.LblEnviar.TabIndex = 176
        Me.LblEnviar.Text = "ENVIAR"
        Me.LblEnviar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PBEnviar
        '
        Me.PBEnviar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBEnviar.BackColor = System.Drawing.Color.White
        Me.PBEnviar.BackgroundImage = CType(resources.GetObject("PBEnviar.BackgroundImage"), System.Drawing.Image)
        Me.PBEnviar.Location = New System.Drawing.Point(1057, 7)
        Me.PBEnviar.Name = "PBEnviar"
        Me.PBEnviar.Size = New System.Drawing.Size(118, 44)
        Me.PBEnviar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEnviar.TabIndex = 177
        Me.PBEnviar.TabStop = False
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
        Me.ShapeContainer5.Size = New System.Drawing.Size(1200, 58)
        Me.ShapeContainer5.TabIndex = 175
        Me.ShapeContainer5.TabStop = False
        '
        'RSReceberVer
        '
        Me.RSReceberVer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSReceberVer.BorderColor = System.Drawing.Color.White
        Me.RSReceberVer.CornerRadius = 3
        Me.RSReceberVer.Location = New System.Drawing.Point(1070, 12)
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
        'PnlEsqPrincipal
        '
        Me.PnlEsqPrincipal.BackColor = System.Drawing.Color.White
        Me.PnlEsqPrincipal.Controls.Add(Me.DGVLojas)
        Me.PnlEsqPrincipal.Controls.Add(Me.Panel8)
        Me.PnlEsqPrincipal.Controls.Add(Me.Panel5)
        Me.PnlEsqPrincipal.Dock = System.Windows.Forms.DockStyle.Left
        Me.PnlEsqPrincipal.Location = New System.Drawing.Point(15, 47)
        Me.PnlEsqPrincipal.Name = "PnlEsqPrincipal"
        Me.PnlEsqPrincipal.Size = New System.Drawing.Size(272, 495)
        Me.PnlEsqPrincipal.TabIndex = 202
        '
        'DGVLojas
        '
        Me.DGVLojas.AllowUserToAddRows = False
        Me.DGVLojas.AllowUserToResizeColumns = False
        Me.DGVLojas.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGVLojas.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGVLojas.BackgroundColor = System.Drawing.Color.White
        Me.DGVLojas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVLojas.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVLojas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGVLojas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVLojas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn21})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVLojas.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGVLojas.Dock = System.Windows.Forms.DockStyle.Top
        Me.DGVLojas.GridColor = System.Drawing.Color.White
        Me.DGVLojas.Location = New System.Drawing.Point(0, 299)
        Me.DGVLojas.Name = "DGVLojas"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVLojas.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DGVLojas.RowHeadersVisible = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.DGVLojas.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DGVLojas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVLojas.Size = New System.Drawing.Size(272, 175)
        Me.DGVLojas.TabIndex = 180
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "NomeLoja"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Nome"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel8.Location = New System.Drawing.Point(0, 478)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(272, 17)
        Me.Panel8.TabIndex = 179
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.Controls.Add(Me.PBChkVerF)
        Me.Panel5.Controls.Add(Me.ChkTodas)
        Me.Panel5.Controls.Add(Me.DGVFamilias)
        Me.Panel5.Controls.Add(Me.Panel4)
        Me.Panel5.Controls.Add(Me.Panel2)
        Me.Panel5.Controls.Add(Me.LblLojas)
        Me.Panel5.Controls.Add(Me.LblSelectSec)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(272, 299)
        Me.Panel5.TabIndex = 160
        '
        'PBChkVerF
        '
        Me.PBChkVerF.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PBChkVerF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBChkVerF.ErrorImage = Nothing
        Me.PBChkVerF.Image = My.Resources.Resources.check_10x10_White
        Me.PBChkVerF.Location = New System.Drawing.Point(252, 264)
        Me.PBChkVerF.Name = "PBChkVerF"
        Me.PBChkVerF.Size = New System.Drawing.Size(13, 13)
        Me.PBChkVerF.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBChkVerF.TabIndex = 182
        Me.PBChkVerF.TabStop = False
        Me.PBChkVerF.Visible = False
        '
        'ChkTodas
        '
        Me.ChkTodas.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkTodas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChkTodas.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkTodas.Location = New System.Drawing.Point(121, 263)
        Me.ChkTodas.Name = "ChkTodas"
        Me.ChkTodas.Size = New System.Drawing.Size(145, 16)
        Me.ChkTodas.TabIndex = 181
        Me.ChkTodas.Text = "Selecionar Todas"
        Me.ChkTodas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkTodas.UseVisualStyleBackColor = True
        '
        'DGVFamilias
        '
        Me.DGVFamilias.AllowUserToAddRows = False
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
        Me.DGVFamilias.Dock = System.Windows.Forms.DockStyle.Top
        Me.DGVFamilias.GridColor = System.Drawing.Color.White
        Me.DGVFamilias.Location = New System.Drawing.Point(0, 46)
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
        Me.DGVFamilias.Size = New System.Drawing.Size(272, 187)
        Me.DGVFamilias.TabIndex = 180
        '
        'CodFamilia
        '
        Me.CodFamilia.DataPropertyName = "CodFamilia"
        Me.CodFamilia.HeaderText = "CodFamilia"
        Me.CodFamilia.Name = "CodFamilia"
        Me.CodFamilia.Visible = False
        Me.CodFamilia.Width = 120
        '
        'CodEmpresa
        '
        Me.CodEmpresa.DataPropertyName = "CodEmpresa"
        Me.CodEmpresa.HeaderText = "CodEmpresa"
        Me.CodEmpresa.Name = "CodEmpresa"
        Me.CodEmpresa.Visible = False
        '
        'NomeFamilia
        '
        Me.NomeFamilia.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NomeFamilia.DataPropertyName = "NomeFamilia"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Segoe UI", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NomeFamilia.DefaultCellStyle = DataGridViewCellStyle11
        Me.NomeFamilia.FillWeight = 158.3821!
        Me.NomeFamilia.HeaderText = "Família"
        Me.NomeFamilia.Name = "NomeFamilia"
        '
        'Enviar
        '
        Me.Enviar.HeaderText = "Enviar"
        Me.Enviar.Name = "Enviar"
        Me.Enviar.Visible = False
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
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        Me.Column2.Visible = False
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.PBApagarPesquisa)
        Me.Panel4.Controls.Add(Me.PBLupa)
        Me.Panel4.Controls.Add(Me.TxtProcurarFamilias)
        Me.Panel4.Controls.Add(Me.LblFamilias)
        Me.Panel4.Controls.Add(Me.LblFiltrar)
        Me.Panel4.Controls.Add(Me.ShapeContainer1)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(272, 46)
        Me.Panel4.TabIndex = 179
        '
        'PBApagarPesquisa
        '
        Me.PBApagarPesquisa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBApagarPesquisa.BackColor = System.Drawing.Color.White
        Me.PBApagarPesquisa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBApagarPesquisa.ErrorImage = Nothing
        Me.PBApagarPesquisa.Image = CType(resources.GetObject("PBApagarPesquisa.Image"), System.Drawing.Image)
        Me.PBApagarPesquisa.Location = New System.Drawing.Point(235, 7)
        Me.PBApagarPesquisa.Name = "PBApagarPesquisa"
        Me.PBApagarPesquisa.Size = New System.Drawing.Size(27, 27)
        Me.PBApagarPesquisa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBApagarPesquisa.TabIndex = 206
        Me.PBApagarPesquisa.TabStop = False
        Me.PBApagarPesquisa.Visible = False
        '
        'PBLupa
        '
        Me.PBLupa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBLupa.BackColor = System.Drawing.Color.White
        Me.PBLupa.Image = CType(resources.GetObject("PBLupa.Image"), System.Drawing.Image)
        Me.PBLupa.Location = New System.Drawing.Point(122, 7)
        Me.PBLupa.Name = "PBLupa"
        Me.PBLupa.Size = New System.Drawing.Size(30, 27)
        Me.PBLupa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBLupa.TabIndex = 205
        Me.PBLupa.TabStop = False
        '
        'TxtProcurarFamilias
        '
        Me.TxtProcurarFamilias.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtProcurarFamilias.BackColor = System.Drawing.Color.White
        Me.TxtProcurarFamilias.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtProcurarFamilias.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtProcurarFamilias.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtProcurarFamilias.Location = New System.Drawing.Point(155, 12)
        Me.TxtProcurarFamilias.Name = "TxtProcurarFamilias"
        Me.TxtProcurarFamilias.Size = New System.Drawing.Size(78, 16)
        Me.TxtProcurarFamilias.TabIndex = 204
        Me.TxtProcurarFamilias.Text = "Pesquisar"
        '
        'LblFamilias
        '
        Me.LblFamilias.AutoSize = True
        Me.LblFamilias.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFamilias.Location = New System.Drawing.Point(8, 4)
        Me.LblFamilias.Name = "LblFamilias"
        Me.LblFamilias.Size = New System.Drawing.Size(59, 17)
        Me.LblFamilias.TabIndex = 3
        Me.LblFamilias.Text = "Famílias"
        '
        'LblFiltrar
        '
        Me.LblFiltrar.AutoSize = True
        Me.LblFiltrar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFiltrar.Location = New System.Drawing.Point(8, 23)
        Me.LblFiltrar.Name = "LblFiltrar"
        Me.LblFiltrar.Size = New System.Drawing.Size(97, 15)
        Me.LblFiltrar.TabIndex = 4
        Me.LblFiltrar.Text = "Filtrar por família"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape7})
        Me.ShapeContainer1.Size = New System.Drawing.Size(272, 46)
        Me.ShapeContainer1.TabIndex = 5
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape7
        '
        Me.RectangleShape7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RectangleShape7.BackColor = System.Drawing.Color.White
        Me.RectangleShape7.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape7.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape7.CornerRadius = 5
        Me.RectangleShape7.Location = New System.Drawing.Point(117, 5)
        Me.RectangleShape7.Name = "RectangleShape7"
        Me.RectangleShape7.Size = New System.Drawing.Size(148, 31)
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel2.Location = New System.Drawing.Point(0, 239)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(272, 15)
        Me.Panel2.TabIndex = 178
        '
        'LblLojas
        '
        Me.LblLojas.AutoSize = True
        Me.LblLojas.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLojas.Location = New System.Drawing.Point(7, 257)
        Me.LblLojas.Name = "LblLojas"
        Me.LblLojas.Size = New System.Drawing.Size(40, 17)
        Me.LblLojas.TabIndex = 0
        Me.LblLojas.Text = "Lojas"
        '
        'LblSelectSec
        '
        Me.LblSelectSec.AutoSize = True
        Me.LblSelectSec.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSelectSec.Location = New System.Drawing.Point(7, 276)
        Me.LblSelectSec.Name = "LblSelectSec"
        Me.LblSelectSec.Size = New System.Drawing.Size(86, 15)
        Me.LblSelectSec.TabIndex = 2
        Me.LblSelectSec.Text = "Selecionar Loja"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(287, 47)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(15, 495)
        Me.Panel1.TabIndex = 203
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Controls.Add(Me.LblSeparador)
        Me.Panel6.Controls.Add(Me.LblPreco4)
        Me.Panel6.Controls.Add(Me.LblPreco3)
        Me.Panel6.Controls.Add(Me.LblPreco2)
        Me.Panel6.Controls.Add(Me.LblPreco1)
        Me.Panel6.Controls.Add(Me.LblNomeLojaSelect)
        Me.Panel6.Controls.Add(Me.PictureBox1)
        Me.Panel6.Controls.Add(Me.PictureBox2)
        Me.Panel6.Controls.Add(Me.TextBox1)
        Me.Panel6.Controls.Add(Me.LblArtigos)
        Me.Panel6.Controls.Add(Me.Label2)
        Me.Panel6.Controls.Add(Me.ShapeContainer2)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(302, 47)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(883, 85)
        Me.Panel6.TabIndex = 204
        '
        'LblSeparador
        '
        Me.LblSeparador.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblSeparador.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LblSeparador.Location = New System.Drawing.Point(0, 83)
        Me.LblSeparador.Name = "LblSeparador"
        Me.LblSeparador.Size = New System.Drawing.Size(883, 2)
        Me.LblSeparador.TabIndex = 212
        Me.LblSeparador.Text = "Label1"
        '
        'LblPreco4
        '
        Me.LblPreco4.AutoSize = True
        Me.LblPreco4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPreco4.Location = New System.Drawing.Point(796, 56)
        Me.LblPreco4.Name = "LblPreco4"
        Me.LblPreco4.Size = New System.Drawing.Size(60, 17)
        Me.LblPreco4.TabIndex = 211
        Me.LblPreco4.Text = "Preço 04"
        '
        'LblPreco3
        '
        Me.LblPreco3.AutoSize = True
        Me.LblPreco3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPreco3.Location = New System.Drawing.Point(678, 56)
        Me.LblPreco3.Name = "LblPreco3"
        Me.LblPreco3.Size = New System.Drawing.Size(60, 17)
        Me.LblPreco3.TabIndex = 210
        Me.LblPreco3.Text = "Preço 03"
        '
        'LblPreco2
        '
        Me.LblPreco2.AutoSize = True
        Me.LblPreco2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPreco2.Location = New System.Drawing.Point(552, 56)
        Me.LblPreco2.Name = "LblPreco2"
        Me.LblPreco2.Size = New System.Drawing.Size(60, 17)
        Me.LblPreco2.TabIndex = 209
        Me.LblPreco2.Text = "Preço 02"
        '
        'LblPreco1
        '
        Me.LblPreco1.AutoSize = True
        Me.LblPreco1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPreco1.Location = New System.Drawing.Point(433, 56)
        Me.LblPreco1.Name = "LblPreco1"
        Me.LblPreco1.Size = New System.Drawing.Size(60, 17)
        Me.LblPreco1.TabIndex = 208
        Me.LblPreco1.Text = "Preço 01"
        '
        'LblNomeLojaSelect
        '
        Me.LblNomeLojaSelect.AutoSize = True
        Me.LblNomeLojaSelect.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomeLojaSelect.ForeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.LblNomeLojaSelect.Location = New System.Drawing.Point(8, 56)
        Me.LblNomeLojaSelect.Name = "LblNomeLojaSelect"
        Me.LblNomeLojaSelect.Size = New System.Drawing.Size(106, 17)
        Me.LblNomeLojaSelect.TabIndex = 207
        Me.LblNomeLojaSelect.Text = "NOME DA LOJA"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.ErrorImage = Nothing
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(846, 7)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(27, 27)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 206
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(634, 7)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(30, 27)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 205
        Me.PictureBox2.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TextBox1.Location = New System.Drawing.Point(667, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(173, 16)
        Me.TextBox1.TabIndex = 204
        Me.TextBox1.Text = "Pesquisar"
        '
        'LblArtigos
        '
        Me.LblArtigos.AutoSize = True
        Me.LblArtigos.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblArtigos.Location = New System.Drawing.Point(8, 5)
        Me.LblArtigos.Name = "LblArtigos"
        Me.LblArtigos.Size = New System.Drawing.Size(53, 17)
        Me.LblArtigos.TabIndex = 3
        Me.LblArtigos.Text = "Artigos"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(180, 15)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Selecione e edite o preço em loja"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer2.Size = New System.Drawing.Size(883, 85)
        Me.ShapeContainer2.TabIndex = 5
        Me.ShapeContainer2.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RectangleShape1.BackColor = System.Drawing.Color.White
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape1.CornerRadius = 5
        Me.RectangleShape1.Location = New System.Drawing.Point(629, 4)
        Me.RectangleShape1.Name = "RectangleShape7"
        Me.RectangleShape1.Size = New System.Drawing.Size(246, 32)
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.Controls.Add(Me.LblPrecoLoja)
        Me.Panel7.Controls.Add(Me.PictureBox5)
        Me.Panel7.Controls.Add(Me.LblVarFixo)
        Me.Panel7.Controls.Add(Me.PictureBox3)
        Me.Panel7.Controls.Add(Me.LblVarPercentagem)
        Me.Panel7.Controls.Add(Me.LblPBase)
        Me.Panel7.Controls.Add(Me.LblDescricao)
        Me.Panel7.Controls.Add(Me.LblCodigo)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(302, 132)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(883, 38)
        Me.Panel7.TabIndex = 205
        '
        'LblPrecoLoja
        '
        Me.LblPrecoLoja.AutoSize = True
        Me.LblPrecoLoja.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPrecoLoja.Location = New System.Drawing.Point(774, 10)
        Me.LblPrecoLoja.Name = "LblPrecoLoja"
        Me.LblPrecoLoja.Size = New System.Drawing.Size(82, 15)
        Me.LblPrecoLoja.TabIndex = 216
        Me.LblPrecoLoja.Text = "Preço em loja"
        '
        'PictureBox5
        '
        Me.PictureBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.ErrorImage = Nothing
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(688, 4)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(27, 27)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox5.TabIndex = 215
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        '
        'LblVarFixo
        '
        Me.LblVarFixo.AutoSize = True
        Me.LblVarFixo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVarFixo.Location = New System.Drawing.Point(636, 10)
        Me.LblVarFixo.Name = "LblVarFixo"
        Me.LblVarFixo.Size = New System.Drawing.Size(51, 15)
        Me.LblVarFixo.TabIndex = 214
        Me.LblVarFixo.Text = "Var Fixo"
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.ErrorImage = Nothing
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(538, 4)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(27, 27)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox3.TabIndex = 213
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'LblVarPercentagem
        '
        Me.LblVarPercentagem.AutoSize = True
        Me.LblVarPercentagem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVarPercentagem.Location = New System.Drawing.Point(497, 10)
        Me.LblVarPercentagem.Name = "LblVarPercentagem"
        Me.LblVarPercentagem.Size = New System.Drawing.Size(38, 15)
        Me.LblVarPercentagem.TabIndex = 212
        Me.LblVarPercentagem.Text = "Var %"
        '
        'LblPBase
        '
        Me.LblPBase.AutoSize = True
        Me.LblPBase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPBase.Location = New System.Drawing.Point(354, 10)
        Me.LblPBase.Name = "LblPBase"
        Me.LblPBase.Size = New System.Drawing.Size(68, 15)
        Me.LblPBase.TabIndex = 211
        Me.LblPBase.Text = "Preço Base"
        '
        'LblDescricao
        '
        Me.LblDescricao.AutoSize = True
        Me.LblDescricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescricao.Location = New System.Drawing.Point(157, 10)
        Me.LblDescricao.Name = "LblDescricao"
        Me.LblDescricao.Size = New System.Drawing.Size(61, 15)
        Me.LblDescricao.TabIndex = 210
        Me.LblDescricao.Text = "Descrição"
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(25, 10)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(45, 15)
        Me.LblCodigo.TabIndex = 209
        Me.LblCodigo.Text = "Código"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel9.Location = New System.Drawing.Point(302, 525)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(883, 17)
        Me.Panel9.TabIndex = 207
        '
        'DGVArtigos
        '
        Me.DGVArtigos.AllowUserToAddRows = False
        Me.DGVArtigos.AllowUserToResizeColumns = False
        Me.DGVArtigos.AllowUserToResizeRows = False
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.DGVArtigos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle12
        Me.DGVArtigos.BackgroundColor = System.Drawing.Color.White
        Me.DGVArtigos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVArtigos.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVArtigos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.DGVArtigos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVArtigos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Codigo, Me.Designacao, Me.DataGridViewImageColumn1, Me.Flg_Preco, Me.DataGridViewTextBoxColumn1, Me.DataGridViewImageColumn2, Me.Column3})
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVArtigos.DefaultCellStyle = DataGridViewCellStyle14
        Me.DGVArtigos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVArtigos.GridColor = System.Drawing.Color.White
        Me.DGVArtigos.Location = New System.Drawing.Point(302, 170)
        Me.DGVArtigos.Name = "DGVArtigos"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVArtigos.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.DGVArtigos.RowHeadersVisible = False
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle16.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.DGVArtigos.RowsDefaultCellStyle = DataGridViewCellStyle16
        Me.DGVArtigos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVArtigos.Size = New System.Drawing.Size(883, 355)
        Me.DGVArtigos.TabIndex = 208
        Me.DGVArtigos.Visible = False
        '
        'Codigo
        '
        Me.Codigo.DataPropertyName = "Codigo"
        Me.Codigo.HeaderText = "Codigo"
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
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.DataPropertyName = "Enviar"
        Me.DataGridViewImageColumn1.HeaderText = "Detalhes"
        Me.DataGridViewImageColumn1.Image = CType(resources.GetObject("DataGridViewImageColumn1.Image"), System.Drawing.Image)
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewImageColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewImageColumn1.Width = 65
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
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Column2"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 5
        '
        'DataGridViewImageColumn2
        '
        Me.DataGridViewImageColumn2.HeaderText = "Column1"
        Me.DataGridViewImageColumn2.Image = CType(resources.GetObject("DataGridViewImageColumn2.Image"), System.Drawing.Image)
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewImageColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewImageColumn2.Width = 30
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column3.HeaderText = "Column3"
        Me.Column3.Name = "Column3"
        '
        'FrmPrecosArtLojas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1200, 600)
        Me.Controls.Add(Me.DGVArtigos)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PnlEsqPrincipal)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.PnlSuperior)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.PnlSuperiorBlack)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmPrecosArtLojas"
        Me.Text = "FrmPrecosArtLojas"
        Me.PnlSuperior.ResumeLayout(False)
        Me.PnlSuperiorBlack.ResumeLayout(False)
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEnviar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEsqPrincipal.ResumeLayout(False)
        CType(Me.DGVLojas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PBChkVerF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVFamilias, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PBApagarPesquisa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBLupa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVArtigos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel3 As Panel
    Private WithEvents PnlSuperior As Panel
    Friend WithEvents LblNome As Label
    Friend WithEvents Panel13 As Panel
    Private WithEvents PnlSuperiorBlack As Panel
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents LblCancelar As Label
    Friend WithEvents PBCancelar As PictureBox
    Friend WithEvents ShapeContainer5 As PowerPacks.ShapeContainer
    Friend WithEvents RSReceberVer As PowerPacks.RectangleShape
    Friend WithEvents RSCancelarVer As PowerPacks.RectangleShape
    Friend WithEvents PnlEsqPrincipal As Panel
    Private WithEvents Panel8 As Panel
    Friend WithEvents Panel5 As Panel
    Private WithEvents Panel2 As Panel
    Friend WithEvents LblLojas As Label
    Friend WithEvents LblSelectSec As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents DGVLojas As DataGridView
    Friend WithEvents DGVFamilias As DataGridView
    Friend WithEvents Panel4 As Panel
    Friend WithEvents LblFamilias As Label
    Friend WithEvents LblFiltrar As Label
    Friend WithEvents ShapeContainer1 As PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape7 As PowerPacks.RectangleShape
    Friend WithEvents PBApagarPesquisa As PictureBox
    Friend WithEvents PBLupa As PictureBox
    Friend WithEvents TxtProcurarFamilias As TextBox
    Friend WithEvents DataGridViewTextBoxColumn21 As DataGridViewTextBoxColumn
    Friend WithEvents PBChkVerF As PictureBox
    Friend WithEvents ChkTodas As CheckBox
    Friend WithEvents CodFamilia As DataGridViewTextBoxColumn
    Friend WithEvents CodEmpresa As DataGridViewTextBoxColumn
    Friend WithEvents NomeFamilia As DataGridViewTextBoxColumn
    Friend WithEvents Enviar As DataGridViewTextBoxColumn
    Friend WithEvents ImagemFamilia As DataGridViewTextBoxColumn
    Friend WithEvents Tipoiva As DataGridViewTextBoxColumn
    Friend WithEvents FamiliaSelect As DataGridViewTextBoxColumn
    Friend WithEvents No_button As DataGridViewTextBoxColumn
    Friend WithEvents Grupo As DataGridViewTextBoxColumn
    Friend WithEvents Btn_fnt As DataGridViewTextBoxColumn
    Friend WithEvents Btn_plt As DataGridViewTextBoxColumn
    Friend WithEvents Btn_rgb As DataGridViewTextBoxColumn
    Friend WithEvents Blacklist As DataGridViewTextBoxColumn
    Friend WithEvents Enviar_Teclas As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewImageColumn
    Friend WithEvents Descricao2 As DataGridViewTextBoxColumn
    Friend WithEvents Tipo_produto As DataGridViewTextBoxColumn
    Friend WithEvents Categoria As DataGridViewTextBoxColumn
    Friend WithEvents Seccao As DataGridViewTextBoxColumn
    Friend WithEvents Seccao2 As DataGridViewTextBoxColumn
    Friend WithEvents Departamento As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Panel6 As Panel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents LblArtigos As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents ShapeContainer2 As PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape1 As PowerPacks.RectangleShape
    Friend WithEvents LblNomeLojaSelect As Label
    Friend WithEvents LblPreco4 As Label
    Friend WithEvents LblPreco3 As Label
    Friend WithEvents LblPreco2 As Label
    Friend WithEvents LblPreco1 As Label
    Friend WithEvents LblSeparador As Label
    Friend WithEvents Panel7 As Panel
    Friend WithEvents LblVarPercentagem As Label
    Friend WithEvents LblPBase As Label
    Friend WithEvents LblDescricao As Label
    Friend WithEvents LblCodigo As Label
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents LblVarFixo As Label
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents LblPrecoLoja As Label
    Private WithEvents Panel9 As Panel
    Friend WithEvents DGVArtigos As DataGridView
    Friend WithEvents Codigo As DataGridViewTextBoxColumn
    Friend WithEvents Designacao As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn1 As DataGridViewImageColumn
    Friend WithEvents Flg_Preco As DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn2 As DataGridViewImageColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents LblEnviar As Label
    Friend WithEvents PBEnviar As PictureBox
    Friend WithEvents LblLojasDesi As Label
    Friend WithEvents LblArtDesi As Label
    Friend WithEvents ShapeContainer3 As PowerPacks.ShapeContainer
    Friend WithEvents RSLojas As PowerPacks.RectangleShape
    Friend WithEvents RSArtigos As PowerPacks.RectangleShape
End Class
