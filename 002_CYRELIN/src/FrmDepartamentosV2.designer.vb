Partial Class FrmDepartamentosV2
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento seguinte é exigido pelo Windows Form Designer
    'Pode ser modificado através do Windows Form Designer.  
    'Não o modifique com o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDepartamentosV2))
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
        Me.PnlSuperior = New System.Windows.Forms.Panel()
        Me.LblNome = New System.Windows.Forms.Label()
        Me.PnlSuperiorBlack = New System.Windows.Forms.Panel()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.TxtControloFNome2 = New System.Windows.Forms.TextBox()
        Me.TxtControloF2 = New System.Windows.Forms.TextBox()
        Me.TxtControloFNome = New System.Windows.Forms.TextBox()
        Me.TxtControloF = New System.Windows.Forms.TextBox()
        Me.LblReceber = New System.Windows.Forms.Label()
        Me.PBReceber = New System.Windows.Forms.PictureBox()
        Me.LblCancelar = New System.Windows.Forms.Label()
        Me.PBCancelar = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSReceberVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCancelarVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PnlEsqPrincipal = New System.Windows.Forms.Panel()
        Me.DGVLojas = New System.Windows.Forms.DataGridView()
        Me.NomePosto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Posto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.LblContadorLojas = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.LblLojas = New System.Windows.Forms.Label()
        Me.PBApagarPesquisa = New System.Windows.Forms.PictureBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.LblDescLojas = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TxtProcurarLojas = New System.Windows.Forms.TextBox()
        Me.LblSelectL = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.VScrollBarL = New System.Windows.Forms.VScrollBar()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.DGVDepartamentos = New System.Windows.Forms.DataGridView()
        Me.Cash_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cash_Desc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cash_IP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.CodEmpresa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.LblContadorDep = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.LblNovo = New System.Windows.Forms.Label()
        Me.PBGravarBranco = New System.Windows.Forms.PictureBox()
        Me.PBApagarPesqDep = New System.Windows.Forms.PictureBox()
        Me.TxtProcurarDep = New System.Windows.Forms.TextBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.PBDelete = New System.Windows.Forms.PictureBox()
        Me.LblIP = New System.Windows.Forms.Label()
        Me.LblDesignDepartamento = New System.Windows.Forms.Label()
        Me.LblIDDepartamento = New System.Windows.Forms.Label()
        Me.LblIndicacao = New System.Windows.Forms.Label()
        Me.LblTexto = New System.Windows.Forms.Label()
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape9 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PBGravarVermelho = New System.Windows.Forms.PictureBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.VScrollBarD = New System.Windows.Forms.VScrollBar()
        Me.PnlDireito = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PBIPTerminalGrey = New System.Windows.Forms.PictureBox()
        Me.PBIPTerminalVer = New System.Windows.Forms.PictureBox()
        Me.PBIPLojaGrey = New System.Windows.Forms.PictureBox()
        Me.PBIPLojaVer = New System.Windows.Forms.PictureBox()
        Me.LblIPLoja = New System.Windows.Forms.Label()
        Me.TxtIPLoja = New System.Windows.Forms.TextBox()
        Me.TxtDescT = New System.Windows.Forms.TextBox()
        Me.TxtIPT = New System.Windows.Forms.TextBox()
        Me.TxtIDT = New System.Windows.Forms.TextBox()
        Me.LblIDT = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PBAddGrey = New System.Windows.Forms.PictureBox()
        Me.PBAddVer = New System.Windows.Forms.PictureBox()
        Me.LblAdicionarTerm = New System.Windows.Forms.Label()
        Me.LblTerminais = New System.Windows.Forms.Label()
        Me.LblPorta = New System.Windows.Forms.Label()
        Me.TxtPorta = New System.Windows.Forms.TextBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblID = New System.Windows.Forms.Label()
        Me.TxtID = New System.Windows.Forms.TextBox()
        Me.TxtDescDep = New System.Windows.Forms.TextBox()
        Me.TxtDDNSIP = New System.Windows.Forms.TextBox()
        Me.LblIPDepart = New System.Windows.Forms.Label()
        Me.LblDescDepart = New System.Windows.Forms.Label()
        Me.LblIndicaCampos = New System.Windows.Forms.Label()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSID = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSDesc = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSID2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSDesc2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlSuperiorDepart = New System.Windows.Forms.Panel()
        Me.PBCancela = New System.Windows.Forms.PictureBox()
        Me.LblCancela = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.LblGravar = New System.Windows.Forms.Label()
        Me.PBGrava = New System.Windows.Forms.PictureBox()
        Me.LblDepartamentoEsq = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSCancelar = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSGravar = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PnlMsg = New System.Windows.Forms.Panel()
        Me.lblMsg = New System.Windows.Forms.Label()
        Me.lblSuperior = New System.Windows.Forms.Label()
        Me.PBClose = New System.Windows.Forms.PictureBox()
        Me.BtnSim = New System.Windows.Forms.Button()
        Me.BtnCancelar = New System.Windows.Forms.Button()
        Me.PBNao = New System.Windows.Forms.PictureBox()
        Me.PBEliminar = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer22 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSBorderForm = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PBAllEmpresas = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PnlSuperior.SuspendLayout()
        Me.PnlSuperiorBlack.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBReceber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEsqPrincipal.SuspendLayout()
        CType(Me.DGVLojas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel15.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.PBApagarPesquisa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.DGVDepartamentos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel16.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.PBGravarBranco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBApagarPesqDep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        CType(Me.PBDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGravarVermelho, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        Me.PnlDireito.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel17.SuspendLayout()
        CType(Me.PBIPTerminalGrey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBIPTerminalVer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBIPLojaGrey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBIPLojaVer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBAddGrey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBAddVer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.PnlSuperiorDepart.SuspendLayout()
        CType(Me.PBCancela, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGrava, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlMsg.SuspendLayout()
        CType(Me.PBClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBNao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBAllEmpresas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LblNome.Text = "DEPARTAMENTOS"
        Me.LblNome.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PnlSuperiorBlack
        '
        Me.PnlSuperiorBlack.BackColor = System.Drawing.Color.White
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox8)
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox4)
        Me.PnlSuperiorBlack.Controls.Add(Me.TxtControloFNome2)
        Me.PnlSuperiorBlack.Controls.Add(Me.TxtControloF2)
        Me.PnlSuperiorBlack.Controls.Add(Me.TxtControloFNome)
        Me.PnlSuperiorBlack.Controls.Add(Me.TxtControloF)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblReceber)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBReceber)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblCancelar)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBCancelar)
        Me.PnlSuperiorBlack.Controls.Add(Me.ShapeContainer5)
        Me.PnlSuperiorBlack.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlSuperiorBlack.Location = New System.Drawing.Point(0, 542)
        Me.PnlSuperiorBlack.Name = "PnlSuperiorBlack"
        Me.PnlSuperiorBlack.Size = New System.Drawing.Size(1200, 58)
        Me.PnlSuperiorBlack.TabIndex = 97
        '
        'PictureBox8
        '
        Me.PictureBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox8.BackColor = System.Drawing.Color.White
        Me.PictureBox8.ErrorImage = Nothing
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(1079, 17)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox8.TabIndex = 170
        Me.PictureBox8.TabStop = False
        Me.PictureBox8.Visible = False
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
        'TxtControloFNome2
        '
        Me.TxtControloFNome2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtControloFNome2.Location = New System.Drawing.Point(627, 6)
        Me.TxtControloFNome2.Name = "TxtControloFNome2"
        Me.TxtControloFNome2.Size = New System.Drawing.Size(154, 22)
        Me.TxtControloFNome2.TabIndex = 177
        Me.TxtControloFNome2.Visible = False
        '
        'TxtControloF2
        '
        Me.TxtControloF2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtControloF2.Location = New System.Drawing.Point(467, 6)
        Me.TxtControloF2.Name = "TxtControloF2"
        Me.TxtControloF2.Size = New System.Drawing.Size(154, 22)
        Me.TxtControloF2.TabIndex = 176
        Me.TxtControloF2.Visible = False
        '
        'TxtControloFNome
        '
        Me.TxtControloFNome.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtControloFNome.Location = New System.Drawing.Point(307, 6)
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
        Me.LblReceber.Location = New System.Drawing.Point(1095, 17)
        Me.LblReceber.Name = "LblReceber"
        Me.LblReceber.Size = New System.Drawing.Size(82, 19)
        Me.LblReceber.TabIndex = 169
        Me.LblReceber.Text = "RECEBER"
        Me.LblReceber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblReceber.Visible = False
        '
        'PBReceber
        '
        Me.PBReceber.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBReceber.BackColor = System.Drawing.Color.White
        Me.PBReceber.BackgroundImage = CType(resources.GetObject("PBReceber.BackgroundImage"), System.Drawing.Image)
        Me.PBReceber.Location = New System.Drawing.Point(1066, 6)
        Me.PBReceber.Name = "PBReceber"
        Me.PBReceber.Size = New System.Drawing.Size(118, 44)
        Me.PBReceber.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBReceber.TabIndex = 167
        Me.PBReceber.TabStop = False
        Me.PBReceber.Visible = False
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
        Me.LblCancelar.Text = "CANCELAR"
        Me.LblCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PBCancelar
        '
        Me.PBCancelar.BackColor = System.Drawing.Color.White
        Me.PBCancelar.BackgroundImage = CType(resources.GetObject("PBCancelar.BackgroundImage"), System.Drawing.Image)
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
        'Panel3
        '
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(0, 41)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(15, 501)
        Me.Panel3.TabIndex = 98
        '
        'PnlEsqPrincipal
        '
        Me.PnlEsqPrincipal.Controls.Add(Me.DGVLojas)
        Me.PnlEsqPrincipal.Controls.Add(Me.Panel15)
        Me.PnlEsqPrincipal.Controls.Add(Me.Panel2)
        Me.PnlEsqPrincipal.Controls.Add(Me.Panel5)
        Me.PnlEsqPrincipal.Dock = System.Windows.Forms.DockStyle.Left
        Me.PnlEsqPrincipal.Location = New System.Drawing.Point(15, 41)
        Me.PnlEsqPrincipal.Name = "PnlEsqPrincipal"
        Me.PnlEsqPrincipal.Size = New System.Drawing.Size(211, 501)
        Me.PnlEsqPrincipal.TabIndex = 161
        '
        'DGVLojas
        '
        Me.DGVLojas.AllowUserToAddRows = False
        Me.DGVLojas.AllowUserToDeleteRows = False
        Me.DGVLojas.AllowUserToResizeColumns = False
        Me.DGVLojas.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGVLojas.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGVLojas.BackgroundColor = System.Drawing.Color.White
        Me.DGVLojas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVLojas.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVLojas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGVLojas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVLojas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NomePosto, Me.Posto, Me.IP})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVLojas.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGVLojas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVLojas.GridColor = System.Drawing.Color.White
        Me.DGVLojas.Location = New System.Drawing.Point(0, 87)
        Me.DGVLojas.Name = "DGVLojas"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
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
        Me.DGVLojas.Size = New System.Drawing.Size(211, 361)
        Me.DGVLojas.TabIndex = 169
        Me.DGVLojas.TabStop = False
        '
        'NomePosto
        '
        Me.NomePosto.DataPropertyName = "NomePosto"
        Me.NomePosto.HeaderText = "NomePosto"
        Me.NomePosto.Name = "NomePosto"
        Me.NomePosto.Width = 200
        '
        'Posto
        '
        Me.Posto.DataPropertyName = "Posto"
        Me.Posto.HeaderText = "Posto"
        Me.Posto.Name = "Posto"
        Me.Posto.Visible = False
        '
        'IP
        '
        Me.IP.DataPropertyName = "IP"
        Me.IP.HeaderText = "IP"
        Me.IP.Name = "IP"
        Me.IP.Visible = False
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.White
        Me.Panel15.Controls.Add(Me.LblContadorLojas)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel15.Location = New System.Drawing.Point(0, 448)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(211, 29)
        Me.Panel15.TabIndex = 168
        '
        'LblContadorLojas
        '
        Me.LblContadorLojas.AutoSize = True
        Me.LblContadorLojas.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblContadorLojas.Location = New System.Drawing.Point(4, 10)
        Me.LblContadorLojas.Name = "LblContadorLojas"
        Me.LblContadorLojas.Size = New System.Drawing.Size(0, 13)
        Me.LblContadorLojas.TabIndex = 2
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
        Me.Panel5.Controls.Add(Me.LblLojas)
        Me.Panel5.Controls.Add(Me.PBApagarPesquisa)
        Me.Panel5.Controls.Add(Me.Panel7)
        Me.Panel5.Controls.Add(Me.PictureBox2)
        Me.Panel5.Controls.Add(Me.TxtProcurarLojas)
        Me.Panel5.Controls.Add(Me.LblSelectL)
        Me.Panel5.Controls.Add(Me.ShapeContainer2)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(211, 87)
        Me.Panel5.TabIndex = 160
        '
        'LblLojas
        '
        Me.LblLojas.AutoSize = True
        Me.LblLojas.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLojas.Location = New System.Drawing.Point(6, 8)
        Me.LblLojas.Name = "LblLojas"
        Me.LblLojas.Size = New System.Drawing.Size(40, 17)
        Me.LblLojas.TabIndex = 0
        Me.LblLojas.Text = "Lojas"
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
        Me.Panel7.Controls.Add(Me.LblDescLojas)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel7.Location = New System.Drawing.Point(0, 59)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(211, 28)
        Me.Panel7.TabIndex = 162
        '
        'LblDescLojas
        '
        Me.LblDescLojas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescLojas.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LblDescLojas.Location = New System.Drawing.Point(9, 5)
        Me.LblDescLojas.Name = "LblDescLojas"
        Me.LblDescLojas.Size = New System.Drawing.Size(195, 19)
        Me.LblDescLojas.TabIndex = 7
        Me.LblDescLojas.Text = "Descrição"
        Me.LblDescLojas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'TxtProcurarLojas
        '
        Me.TxtProcurarLojas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtProcurarLojas.BackColor = System.Drawing.Color.White
        Me.TxtProcurarLojas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtProcurarLojas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtProcurarLojas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtProcurarLojas.Location = New System.Drawing.Point(110, 15)
        Me.TxtProcurarLojas.Name = "TxtProcurarLojas"
        Me.TxtProcurarLojas.Size = New System.Drawing.Size(66, 16)
        Me.TxtProcurarLojas.TabIndex = 165
        Me.TxtProcurarLojas.TabStop = False
        Me.TxtProcurarLojas.Text = "Pesquisar"
        '
        'LblSelectL
        '
        Me.LblSelectL.AutoSize = True
        Me.LblSelectL.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSelectL.Location = New System.Drawing.Point(6, 24)
        Me.LblSelectL.Name = "LblSelectL"
        Me.LblSelectL.Size = New System.Drawing.Size(61, 15)
        Me.LblSelectL.TabIndex = 2
        Me.LblSelectL.Text = "Selecionar"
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
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel1.Controls.Add(Me.VScrollBarL)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(226, 41)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(15, 501)
        Me.Panel1.TabIndex = 162
        '
        'VScrollBarL
        '
        Me.VScrollBarL.Location = New System.Drawing.Point(3, 102)
        Me.VScrollBarL.Name = "VScrollBarL"
        Me.VScrollBarL.Size = New System.Drawing.Size(14, 383)
        Me.VScrollBarL.TabIndex = 0
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.DGVDepartamentos)
        Me.Panel6.Controls.Add(Me.Panel16)
        Me.Panel6.Controls.Add(Me.Panel8)
        Me.Panel6.Controls.Add(Me.Panel9)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel6.Location = New System.Drawing.Point(241, 41)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(447, 501)
        Me.Panel6.TabIndex = 163
        '
        'DGVDepartamentos
        '
        Me.DGVDepartamentos.AllowUserToAddRows = False
        Me.DGVDepartamentos.AllowUserToDeleteRows = False
        Me.DGVDepartamentos.AllowUserToResizeColumns = False
        Me.DGVDepartamentos.AllowUserToResizeRows = False
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.DGVDepartamentos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DGVDepartamentos.BackgroundColor = System.Drawing.Color.White
        Me.DGVDepartamentos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVDepartamentos.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVDepartamentos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DGVDepartamentos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVDepartamentos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Cash_ID, Me.Cash_Desc, Me.Cash_IP, Me.Column1, Me.CodEmpresa})
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVDepartamentos.DefaultCellStyle = DataGridViewCellStyle8
        Me.DGVDepartamentos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVDepartamentos.GridColor = System.Drawing.Color.White
        Me.DGVDepartamentos.Location = New System.Drawing.Point(0, 87)
        Me.DGVDepartamentos.Name = "DGVDepartamentos"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVDepartamentos.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.DGVDepartamentos.RowHeadersVisible = False
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle10.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.DGVDepartamentos.RowsDefaultCellStyle = DataGridViewCellStyle10
        Me.DGVDepartamentos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVDepartamentos.Size = New System.Drawing.Size(447, 361)
        Me.DGVDepartamentos.TabIndex = 167
        Me.DGVDepartamentos.TabStop = False
        '
        'Cash_ID
        '
        Me.Cash_ID.DataPropertyName = "Cash_ID"
        Me.Cash_ID.HeaderText = "Cash_ID"
        Me.Cash_ID.Name = "Cash_ID"
        Me.Cash_ID.Width = 40
        '
        'Cash_Desc
        '
        Me.Cash_Desc.DataPropertyName = "Cash_Desc"
        Me.Cash_Desc.HeaderText = "Descrição"
        Me.Cash_Desc.Name = "Cash_Desc"
        Me.Cash_Desc.Width = 370
        '
        'Cash_IP
        '
        Me.Cash_IP.DataPropertyName = "Cash_IP"
        Me.Cash_IP.HeaderText = "IP"
        Me.Cash_IP.Name = "Cash_IP"
        Me.Cash_IP.Visible = False
        Me.Cash_IP.Width = 130
        '
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Image = My.Resources.Resources.eliminar_12x12_Dark
        Me.Column1.Name = "Column1"
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column1.Width = 30
        '
        'CodEmpresa
        '
        Me.CodEmpresa.DataPropertyName = "CodEmpresa"
        Me.CodEmpresa.HeaderText = "CodEmpresa"
        Me.CodEmpresa.Name = "CodEmpresa"
        Me.CodEmpresa.Visible = False
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.White
        Me.Panel16.Controls.Add(Me.LblContadorDep)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel16.Location = New System.Drawing.Point(0, 448)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(447, 29)
        Me.Panel16.TabIndex = 166
        '
        'LblContadorDep
        '
        Me.LblContadorDep.AutoSize = True
        Me.LblContadorDep.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblContadorDep.Location = New System.Drawing.Point(3, 9)
        Me.LblContadorDep.Name = "LblContadorDep"
        Me.LblContadorDep.Size = New System.Drawing.Size(0, 13)
        Me.LblContadorDep.TabIndex = 1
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
        Me.Panel9.Controls.Add(Me.PBApagarPesqDep)
        Me.Panel9.Controls.Add(Me.TxtProcurarDep)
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
        'PBApagarPesqDep
        '
        Me.PBApagarPesqDep.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBApagarPesqDep.BackColor = System.Drawing.Color.White
        Me.PBApagarPesqDep.ErrorImage = Nothing
        Me.PBApagarPesqDep.Image = CType(resources.GetObject("PBApagarPesqDep.Image"), System.Drawing.Image)
        Me.PBApagarPesqDep.Location = New System.Drawing.Point(314, 11)
        Me.PBApagarPesqDep.Name = "PBApagarPesqDep"
        Me.PBApagarPesqDep.Size = New System.Drawing.Size(27, 27)
        Me.PBApagarPesqDep.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBApagarPesqDep.TabIndex = 171
        Me.PBApagarPesqDep.TabStop = False
        Me.PBApagarPesqDep.Visible = False
        '
        'TxtProcurarDep
        '
        Me.TxtProcurarDep.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtProcurarDep.BackColor = System.Drawing.Color.White
        Me.TxtProcurarDep.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtProcurarDep.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtProcurarDep.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtProcurarDep.Location = New System.Drawing.Point(246, 16)
        Me.TxtProcurarDep.Name = "TxtProcurarDep"
        Me.TxtProcurarDep.Size = New System.Drawing.Size(65, 16)
        Me.TxtProcurarDep.TabIndex = 170
        Me.TxtProcurarDep.TabStop = False
        Me.TxtProcurarDep.Text = "Pesquisar"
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
        Me.Panel10.Controls.Add(Me.LblIP)
        Me.Panel10.Controls.Add(Me.LblDesignDepartamento)
        Me.Panel10.Controls.Add(Me.LblIDDepartamento)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel10.Location = New System.Drawing.Point(0, 59)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(447, 28)
        Me.Panel10.TabIndex = 162
        '
        'PBDelete
        '
        Me.PBDelete.BackColor = System.Drawing.Color.White
        Me.PBDelete.ErrorImage = Nothing
        Me.PBDelete.Image = My.Resources.Resources.eliminar_todos_16x16
        Me.PBDelete.Location = New System.Drawing.Point(415, 1)
        Me.PBDelete.Name = "PBDelete"
        Me.PBDelete.Size = New System.Drawing.Size(27, 27)
        Me.PBDelete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDelete.TabIndex = 98
        Me.PBDelete.TabStop = False
        '
        'LblIP
        '
        Me.LblIP.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIP.Location = New System.Drawing.Point(305, 5)
        Me.LblIP.Name = "LblIP"
        Me.LblIP.Size = New System.Drawing.Size(32, 19)
        Me.LblIP.TabIndex = 10
        Me.LblIP.Text = "IP"
        Me.LblIP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblIP.Visible = False
        '
        'LblDesignDepartamento
        '
        Me.LblDesignDepartamento.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDesignDepartamento.Location = New System.Drawing.Point(44, 5)
        Me.LblDesignDepartamento.Name = "LblDesignDepartamento"
        Me.LblDesignDepartamento.Size = New System.Drawing.Size(167, 19)
        Me.LblDesignDepartamento.TabIndex = 9
        Me.LblDesignDepartamento.Text = "Descrição"
        Me.LblDesignDepartamento.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblIDDepartamento
        '
        Me.LblIDDepartamento.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIDDepartamento.Location = New System.Drawing.Point(6, 5)
        Me.LblIDDepartamento.Name = "LblIDDepartamento"
        Me.LblIDDepartamento.Size = New System.Drawing.Size(32, 19)
        Me.LblIDDepartamento.TabIndex = 8
        Me.LblIDDepartamento.Text = "ID"
        Me.LblIDDepartamento.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblIndicacao
        '
        Me.LblIndicacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIndicacao.Location = New System.Drawing.Point(6, 24)
        Me.LblIndicacao.Name = "LblIndicacao"
        Me.LblIndicacao.Size = New System.Drawing.Size(204, 32)
        Me.LblIndicacao.TabIndex = 2
        Me.LblIndicacao.Text = "Selecione o departamento para editar"
        '
        'LblTexto
        '
        Me.LblTexto.AutoSize = True
        Me.LblTexto.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTexto.Location = New System.Drawing.Point(6, 8)
        Me.LblTexto.Name = "LblTexto"
        Me.LblTexto.Size = New System.Drawing.Size(155, 17)
        Me.LblTexto.TabIndex = 0
        Me.LblTexto.Text = "Lista de Departamentos"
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
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel11.Controls.Add(Me.VScrollBarD)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel11.Location = New System.Drawing.Point(688, 41)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(15, 501)
        Me.Panel11.TabIndex = 164
        '
        'VScrollBarD
        '
        Me.VScrollBarD.Location = New System.Drawing.Point(3, 102)
        Me.VScrollBarD.Name = "VScrollBarD"
        Me.VScrollBarD.Size = New System.Drawing.Size(14, 383)
        Me.VScrollBarD.TabIndex = 0
        '
        'PnlDireito
        '
        Me.PnlDireito.Controls.Add(Me.Panel12)
        Me.PnlDireito.Controls.Add(Me.PnlSuperiorDepart)
        Me.PnlDireito.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlDireito.Location = New System.Drawing.Point(703, 41)
        Me.PnlDireito.Name = "PnlDireito"
        Me.PnlDireito.Size = New System.Drawing.Size(497, 501)
        Me.PnlDireito.TabIndex = 165
        Me.PnlDireito.Visible = False
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.White
        Me.Panel12.Controls.Add(Me.Panel17)
        Me.Panel12.Controls.Add(Me.PBIPTerminalGrey)
        Me.Panel12.Controls.Add(Me.PBIPTerminalVer)
        Me.Panel12.Controls.Add(Me.PBIPLojaGrey)
        Me.Panel12.Controls.Add(Me.PBIPLojaVer)
        Me.Panel12.Controls.Add(Me.LblIPLoja)
        Me.Panel12.Controls.Add(Me.TxtIPLoja)
        Me.Panel12.Controls.Add(Me.TxtDescT)
        Me.Panel12.Controls.Add(Me.TxtIPT)
        Me.Panel12.Controls.Add(Me.TxtIDT)
        Me.Panel12.Controls.Add(Me.LblIDT)
        Me.Panel12.Controls.Add(Me.Label3)
        Me.Panel12.Controls.Add(Me.Label4)
        Me.Panel12.Controls.Add(Me.PBAddGrey)
        Me.Panel12.Controls.Add(Me.PBAddVer)
        Me.Panel12.Controls.Add(Me.LblAdicionarTerm)
        Me.Panel12.Controls.Add(Me.LblTerminais)
        Me.Panel12.Controls.Add(Me.LblPorta)
        Me.Panel12.Controls.Add(Me.TxtPorta)
        Me.Panel12.Controls.Add(Me.Panel13)
        Me.Panel12.Controls.Add(Me.Panel4)
        Me.Panel12.Controls.Add(Me.LblID)
        Me.Panel12.Controls.Add(Me.TxtID)
        Me.Panel12.Controls.Add(Me.TxtDescDep)
        Me.Panel12.Controls.Add(Me.TxtDDNSIP)
        Me.Panel12.Controls.Add(Me.LblIPDepart)
        Me.Panel12.Controls.Add(Me.LblDescDepart)
        Me.Panel12.Controls.Add(Me.LblIndicaCampos)
        Me.Panel12.Controls.Add(Me.ShapeContainer3)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(0, 59)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(497, 442)
        Me.Panel12.TabIndex = 163
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.White
        Me.Panel17.Controls.Add(Me.Label2)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel17.Location = New System.Drawing.Point(0, 364)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(482, 54)
        Me.Panel17.TabIndex = 217
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 13)
        Me.Label2.TabIndex = 2
        '
        'PBIPTerminalGrey
        '
        Me.PBIPTerminalGrey.BackColor = System.Drawing.Color.White
        Me.PBIPTerminalGrey.ErrorImage = Nothing
        Me.PBIPTerminalGrey.Image = CType(resources.GetObject("PBIPTerminalGrey.Image"), System.Drawing.Image)
        Me.PBIPTerminalGrey.Location = New System.Drawing.Point(10, 117)
        Me.PBIPTerminalGrey.Name = "PBIPTerminalGrey"
        Me.PBIPTerminalGrey.Size = New System.Drawing.Size(16, 21)
        Me.PBIPTerminalGrey.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBIPTerminalGrey.TabIndex = 216
        Me.PBIPTerminalGrey.TabStop = False
        Me.PBIPTerminalGrey.Visible = False
        '
        'PBIPTerminalVer
        '
        Me.PBIPTerminalVer.BackColor = System.Drawing.Color.White
        Me.PBIPTerminalVer.ErrorImage = Nothing
        Me.PBIPTerminalVer.Image = CType(resources.GetObject("PBIPTerminalVer.Image"), System.Drawing.Image)
        Me.PBIPTerminalVer.Location = New System.Drawing.Point(10, 117)
        Me.PBIPTerminalVer.Name = "PBIPTerminalVer"
        Me.PBIPTerminalVer.Size = New System.Drawing.Size(16, 21)
        Me.PBIPTerminalVer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBIPTerminalVer.TabIndex = 215
        Me.PBIPTerminalVer.TabStop = False
        Me.PBIPTerminalVer.Visible = False
        '
        'PBIPLojaGrey
        '
        Me.PBIPLojaGrey.BackColor = System.Drawing.Color.White
        Me.PBIPLojaGrey.ErrorImage = Nothing
        Me.PBIPLojaGrey.Image = CType(resources.GetObject("PBIPLojaGrey.Image"), System.Drawing.Image)
        Me.PBIPLojaGrey.Location = New System.Drawing.Point(10, 173)
        Me.PBIPLojaGrey.Name = "PBIPLojaGrey"
        Me.PBIPLojaGrey.Size = New System.Drawing.Size(16, 21)
        Me.PBIPLojaGrey.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBIPLojaGrey.TabIndex = 214
        Me.PBIPLojaGrey.TabStop = False
        Me.PBIPLojaGrey.Visible = False
        '
        'PBIPLojaVer
        '
        Me.PBIPLojaVer.BackColor = System.Drawing.Color.White
        Me.PBIPLojaVer.ErrorImage = Nothing
        Me.PBIPLojaVer.Image = CType(resources.GetObject("PBIPLojaVer.Image"), System.Drawing.Image)
        Me.PBIPLojaVer.Location = New System.Drawing.Point(10, 173)
        Me.PBIPLojaVer.Name = "PBIPLojaVer"
        Me.PBIPLojaVer.Size = New System.Drawing.Size(16, 21)
        Me.PBIPLojaVer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBIPLojaVer.TabIndex = 213
        Me.PBIPLojaVer.TabStop = False
        Me.PBIPLojaVer.Visible = False
        '
        'LblIPLoja
        '
        Me.LblIPLoja.AutoSize = True
        Me.LblIPLoja.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIPLoja.Location = New System.Drawing.Point(34, 148)
        Me.LblIPLoja.Name = "LblIPLoja"
        Me.LblIPLoja.Size = New System.Drawing.Size(58, 15)
        Me.LblIPLoja.TabIndex = 212
        Me.LblIPLoja.Text = "IP da Loja"
        Me.LblIPLoja.Visible = False
        '
        'TxtIPLoja
        '
        Me.TxtIPLoja.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtIPLoja.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtIPLoja.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIPLoja.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtIPLoja.Location = New System.Drawing.Point(37, 177)
        Me.TxtIPLoja.MaxLength = 40
        Me.TxtIPLoja.Name = "TxtIPLoja"
        Me.TxtIPLoja.Size = New System.Drawing.Size(181, 16)
        Me.TxtIPLoja.TabIndex = 211
        Me.TxtIPLoja.Visible = False
        '
        'TxtDescT
        '
        Me.TxtDescT.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtDescT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtDescT.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDescT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtDescT.Location = New System.Drawing.Point(234, 266)
        Me.TxtDescT.MaxLength = 14
        Me.TxtDescT.Name = "TxtDescT"
        Me.TxtDescT.Size = New System.Drawing.Size(133, 16)
        Me.TxtDescT.TabIndex = 209
        Me.TxtDescT.Visible = False
        '
        'TxtIPT
        '
        Me.TxtIPT.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtIPT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtIPT.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIPT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtIPT.Location = New System.Drawing.Point(109, 266)
        Me.TxtIPT.MaxLength = 14
        Me.TxtIPT.Name = "TxtIPT"
        Me.TxtIPT.Size = New System.Drawing.Size(102, 16)
        Me.TxtIPT.TabIndex = 208
        Me.TxtIPT.Visible = False
        '
        'TxtIDT
        '
        Me.TxtIDT.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtIDT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtIDT.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIDT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtIDT.Location = New System.Drawing.Point(21, 266)
        Me.TxtIDT.MaxLength = 14
        Me.TxtIDT.Name = "TxtIDT"
        Me.TxtIDT.Size = New System.Drawing.Size(62, 16)
        Me.TxtIDT.TabIndex = 207
        Me.TxtIDT.Visible = False
        '
        'LblIDT
        '
        Me.LblIDT.AutoSize = True
        Me.LblIDT.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIDT.Location = New System.Drawing.Point(19, 231)
        Me.LblIDT.Name = "LblIDT"
        Me.LblIDT.Size = New System.Drawing.Size(18, 15)
        Me.LblIDT.TabIndex = 206
        Me.LblIDT.Text = "ID"
        Me.LblIDT.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(106, 231)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 15)
        Me.Label3.TabIndex = 205
        Me.Label3.Text = "IP"
        Me.Label3.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(233, 231)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 15)
        Me.Label4.TabIndex = 204
        Me.Label4.Text = "Descrição"
        Me.Label4.Visible = False
        '
        'PBAddGrey
        '
        Me.PBAddGrey.BackColor = System.Drawing.Color.White
        Me.PBAddGrey.ErrorImage = Nothing
        Me.PBAddGrey.Image = CType(resources.GetObject("PBAddGrey.Image"), System.Drawing.Image)
        Me.PBAddGrey.Location = New System.Drawing.Point(259, 204)
        Me.PBAddGrey.Name = "PBAddGrey"
        Me.PBAddGrey.Size = New System.Drawing.Size(16, 21)
        Me.PBAddGrey.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBAddGrey.TabIndex = 203
        Me.PBAddGrey.TabStop = False
        Me.PBAddGrey.Visible = False
        '
        'PBAddVer
        '
        Me.PBAddVer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBAddVer.BackColor = System.Drawing.Color.White
        Me.PBAddVer.ErrorImage = Nothing
        Me.PBAddVer.Image = CType(resources.GetObject("PBAddVer.Image"), System.Drawing.Image)
        Me.PBAddVer.Location = New System.Drawing.Point(260, 204)
        Me.PBAddVer.Name = "PBAddVer"
        Me.PBAddVer.Size = New System.Drawing.Size(16, 21)
        Me.PBAddVer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBAddVer.TabIndex = 202
        Me.PBAddVer.TabStop = False
        Me.PBAddVer.Visible = False
        '
        'LblAdicionarTerm
        '
        Me.LblAdicionarTerm.AutoSize = True
        Me.LblAdicionarTerm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblAdicionarTerm.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAdicionarTerm.Location = New System.Drawing.Point(281, 208)
        Me.LblAdicionarTerm.Name = "LblAdicionarTerm"
        Me.LblAdicionarTerm.Size = New System.Drawing.Size(120, 13)
        Me.LblAdicionarTerm.TabIndex = 201
        Me.LblAdicionarTerm.Text = "ADICIONAR TERMINAL"
        Me.LblAdicionarTerm.Visible = False
        '
        'LblTerminais
        '
        Me.LblTerminais.AutoSize = True
        Me.LblTerminais.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTerminais.Location = New System.Drawing.Point(11, 204)
        Me.LblTerminais.Name = "LblTerminais"
        Me.LblTerminais.Size = New System.Drawing.Size(68, 17)
        Me.LblTerminais.TabIndex = 200
        Me.LblTerminais.Text = "Terminais"
        Me.LblTerminais.Visible = False
        '
        'LblPorta
        '
        Me.LblPorta.AutoSize = True
        Me.LblPorta.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPorta.Location = New System.Drawing.Point(245, 94)
        Me.LblPorta.Name = "LblPorta"
        Me.LblPorta.Size = New System.Drawing.Size(35, 15)
        Me.LblPorta.TabIndex = 199
        Me.LblPorta.Text = "Porta"
        Me.LblPorta.Visible = False
        '
        'TxtPorta
        '
        Me.TxtPorta.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtPorta.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtPorta.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPorta.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtPorta.Location = New System.Drawing.Point(246, 120)
        Me.TxtPorta.MaxLength = 40
        Me.TxtPorta.Name = "TxtPorta"
        Me.TxtPorta.Size = New System.Drawing.Size(63, 16)
        Me.TxtPorta.TabIndex = 103
        Me.TxtPorta.Visible = False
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
        'LblID
        '
        Me.LblID.AutoSize = True
        Me.LblID.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblID.Location = New System.Drawing.Point(331, 42)
        Me.LblID.Name = "LblID"
        Me.LblID.Size = New System.Drawing.Size(18, 15)
        Me.LblID.TabIndex = 108
        Me.LblID.Text = "ID"
        '
        'TxtID
        '
        Me.TxtID.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtID.Enabled = False
        Me.TxtID.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtID.Location = New System.Drawing.Point(335, 68)
        Me.TxtID.MaxLength = 4
        Me.TxtID.Name = "TxtID"
        Me.TxtID.Size = New System.Drawing.Size(62, 16)
        Me.TxtID.TabIndex = 101
        '
        'TxtDescDep
        '
        Me.TxtDescDep.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtDescDep.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtDescDep.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDescDep.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtDescDep.Location = New System.Drawing.Point(37, 68)
        Me.TxtDescDep.MaxLength = 14
        Me.TxtDescDep.Name = "TxtDescDep"
        Me.TxtDescDep.Size = New System.Drawing.Size(277, 16)
        Me.TxtDescDep.TabIndex = 100
        '
        'TxtDDNSIP
        '
        Me.TxtDDNSIP.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtDDNSIP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtDDNSIP.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDDNSIP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtDDNSIP.Location = New System.Drawing.Point(260, 159)
        Me.TxtDDNSIP.MaxLength = 40
        Me.TxtDDNSIP.Name = "TxtDDNSIP"
        Me.TxtDDNSIP.Size = New System.Drawing.Size(188, 16)
        Me.TxtDDNSIP.TabIndex = 102
        Me.TxtDDNSIP.Visible = False
        '
        'LblIPDepart
        '
        Me.LblIPDepart.AutoSize = True
        Me.LblIPDepart.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIPDepart.Location = New System.Drawing.Point(34, 94)
        Me.LblIPDepart.Name = "LblIPDepart"
        Me.LblIPDepart.Size = New System.Drawing.Size(17, 15)
        Me.LblIPDepart.TabIndex = 6
        Me.LblIPDepart.Text = "IP"
        Me.LblIPDepart.Visible = False
        '
        'LblDescDepart
        '
        Me.LblDescDepart.AutoSize = True
        Me.LblDescDepart.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescDepart.Location = New System.Drawing.Point(33, 42)
        Me.LblDescDepart.Name = "LblDescDepart"
        Me.LblDescDepart.Size = New System.Drawing.Size(58, 15)
        Me.LblDescDepart.TabIndex = 5
        Me.LblDescDepart.Text = "Descrição"
        '
        'LblIndicaCampos
        '
        Me.LblIndicaCampos.AutoSize = True
        Me.LblIndicaCampos.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIndicaCampos.Location = New System.Drawing.Point(7, 12)
        Me.LblIndicaCampos.Name = "LblIndicaCampos"
        Me.LblIndicaCampos.Size = New System.Drawing.Size(405, 17)
        Me.LblIndicaCampos.TabIndex = 3
        Me.LblIndicaCampos.Text = "Preencha os campos que se seguem para editar o Departamento"
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSID, Me.RSDesc, Me.RSID2, Me.RSDesc2})
        Me.ShapeContainer3.Size = New System.Drawing.Size(497, 442)
        Me.ShapeContainer3.TabIndex = 4
        Me.ShapeContainer3.TabStop = False
        '
        'RSID
        '
        Me.RSID.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSID.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSID.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSID.CornerRadius = 5
        Me.RSID.Location = New System.Drawing.Point(327, 59)
        Me.RSID.Name = "RSID"
        Me.RSID.Size = New System.Drawing.Size(76, 32)
        '
        'RSDesc
        '
        Me.RSDesc.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSDesc.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSDesc.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSDesc.CornerRadius = 5
        Me.RSDesc.Location = New System.Drawing.Point(30, 59)
        Me.RSDesc.Name = "RSDesc"
        Me.RSDesc.Size = New System.Drawing.Size(285, 32)
        '
        'RSID2
        '
        Me.RSID2.BackColor = System.Drawing.Color.White
        Me.RSID2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSID2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSID2.CornerRadius = 5
        Me.RSID2.Location = New System.Drawing.Point(328, 59)
        Me.RSID2.Name = "RSID2"
        Me.RSID2.Size = New System.Drawing.Size(74, 31)
        Me.RSID2.Visible = False
        '
        'RSDesc2
        '
        Me.RSDesc2.BackColor = System.Drawing.Color.White
        Me.RSDesc2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSDesc2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSDesc2.CornerRadius = 5
        Me.RSDesc2.Location = New System.Drawing.Point(30, 59)
        Me.RSDesc2.Name = "RSDesc2"
        Me.RSDesc2.Size = New System.Drawing.Size(284, 31)
        Me.RSDesc2.Visible = False
        '
        'PnlSuperiorDepart
        '
        Me.PnlSuperiorDepart.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.PnlSuperiorDepart.Controls.Add(Me.PBCancela)
        Me.PnlSuperiorDepart.Controls.Add(Me.LblCancela)
        Me.PnlSuperiorDepart.Controls.Add(Me.Panel14)
        Me.PnlSuperiorDepart.Controls.Add(Me.LblGravar)
        Me.PnlSuperiorDepart.Controls.Add(Me.PBGrava)
        Me.PnlSuperiorDepart.Controls.Add(Me.LblDepartamentoEsq)
        Me.PnlSuperiorDepart.Controls.Add(Me.ShapeContainer1)
        Me.PnlSuperiorDepart.Controls.Add(Me.PictureBox1)
        Me.PnlSuperiorDepart.Controls.Add(Me.PictureBox5)
        Me.PnlSuperiorDepart.Controls.Add(Me.PBAllEmpresas)
        Me.PnlSuperiorDepart.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperiorDepart.Location = New System.Drawing.Point(0, 0)
        Me.PnlSuperiorDepart.Name = "PnlSuperiorDepart"
        Me.PnlSuperiorDepart.Size = New System.Drawing.Size(497, 59)
        Me.PnlSuperiorDepart.TabIndex = 162
        '
        'PBCancela
        '
        Me.PBCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBCancela.BackColor = System.Drawing.Color.White
        Me.PBCancela.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBCancela.ErrorImage = Nothing
        Me.PBCancela.Image = My.Resources.Resources.cancelar_12x12
        Me.PBCancela.Location = New System.Drawing.Point(264, 18)
        Me.PBCancela.Name = "PBCancela"
        Me.PBCancela.Size = New System.Drawing.Size(20, 20)
        Me.PBCancela.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBCancela.TabIndex = 210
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
        Me.LblCancela.Location = New System.Drawing.Point(288, 18)
        Me.LblCancela.Name = "LblCancela"
        Me.LblCancela.Size = New System.Drawing.Size(70, 19)
        Me.LblCancela.TabIndex = 209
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
        'LblGravar
        '
        Me.LblGravar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblGravar.BackColor = System.Drawing.Color.White
        Me.LblGravar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblGravar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblGravar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.LblGravar.Location = New System.Drawing.Point(403, 18)
        Me.LblGravar.Name = "LblGravar"
        Me.LblGravar.Size = New System.Drawing.Size(63, 19)
        Me.LblGravar.TabIndex = 165
        Me.LblGravar.Text = "GRAVAR"
        Me.LblGravar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblGravar.Visible = False
        '
        'PBGrava
        '
        Me.PBGrava.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBGrava.BackColor = System.Drawing.Color.White
        Me.PBGrava.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBGrava.ErrorImage = Nothing
        Me.PBGrava.Image = My.Resources.Resources.gravar_16x16
        Me.PBGrava.Location = New System.Drawing.Point(379, 18)
        Me.PBGrava.Name = "PBGrava"
        Me.PBGrava.Size = New System.Drawing.Size(20, 20)
        Me.PBGrava.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBGrava.TabIndex = 171
        Me.PBGrava.TabStop = False
        Me.PBGrava.Visible = False
        '
        'LblDepartamentoEsq
        '
        Me.LblDepartamentoEsq.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.LblDepartamentoEsq.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDepartamentoEsq.ForeColor = System.Drawing.Color.White
        Me.LblDepartamentoEsq.Location = New System.Drawing.Point(6, 15)
        Me.LblDepartamentoEsq.Name = "LblDepartamentoEsq"
        Me.LblDepartamentoEsq.Size = New System.Drawing.Size(143, 29)
        Me.LblDepartamentoEsq.TabIndex = 100
        Me.LblDepartamentoEsq.Text = "Departamento"
        Me.LblDepartamentoEsq.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.RSCancelar.Location = New System.Drawing.Point(259, 8)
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
        Me.RSGravar.Location = New System.Drawing.Point(368, 8)
        Me.RSGravar.Name = "RSGravar"
        Me.RSGravar.Size = New System.Drawing.Size(103, 37)
        Me.RSGravar.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Location = New System.Drawing.Point(260, 9)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(103, 37)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox5.TabIndex = 211
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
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
        Me.PnlMsg.Controls.Add(Me.ShapeContainer22)
        Me.PnlMsg.Location = New System.Drawing.Point(423, 168)
        Me.PnlMsg.Name = "PnlMsg"
        Me.PnlMsg.Size = New System.Drawing.Size(403, 188)
        Me.PnlMsg.TabIndex = 169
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
        'ShapeContainer22
        '
        Me.ShapeContainer22.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer22.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer22.Name = "ShapeContainer22"
        Me.ShapeContainer22.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape4, Me.RSBorderForm, Me.RectangleShape5})
        Me.ShapeContainer22.Size = New System.Drawing.Size(403, 188)
        Me.ShapeContainer22.TabIndex = 209
        Me.ShapeContainer22.TabStop = False
        '
        'RectangleShape4
        '
        Me.RectangleShape4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RectangleShape4.Location = New System.Drawing.Point(1, 30)
        Me.RectangleShape4.Name = "RectangleShape3"
        Me.RectangleShape4.Size = New System.Drawing.Size(400, 0)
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
        'RectangleShape5
        '
        Me.RectangleShape5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RectangleShape5.Location = New System.Drawing.Point(1, 30)
        Me.RectangleShape5.Name = "RectangleShape2"
        Me.RectangleShape5.Size = New System.Drawing.Size(397, 0)
        '
        'PBAllEmpresas
        '
        Me.PBAllEmpresas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBAllEmpresas.BackColor = System.Drawing.Color.White
        Me.PBAllEmpresas.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBAllEmpresas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBAllEmpresas.Location = New System.Drawing.Point(369, 9)
        Me.PBAllEmpresas.Name = "PBAllEmpresas"
        Me.PBAllEmpresas.Size = New System.Drawing.Size(103, 35)
        Me.PBAllEmpresas.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBAllEmpresas.TabIndex = 212
        Me.PBAllEmpresas.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Location = New System.Drawing.Point(368, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(103, 37)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 208
        Me.PictureBox1.TabStop = False
        '
        'FrmDepartamentosV2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1200, 600)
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
        Me.Name = "FrmDepartamentosV2"
        Me.Text = "FrmDepartamentosV2"
        Me.PnlSuperior.ResumeLayout(False)
        Me.PnlSuperiorBlack.ResumeLayout(False)
        Me.PnlSuperiorBlack.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBReceber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEsqPrincipal.ResumeLayout(False)
        CType(Me.DGVLojas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PBApagarPesquisa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        CType(Me.DGVDepartamentos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.PBGravarBranco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBApagarPesqDep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        CType(Me.PBDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGravarVermelho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.PnlDireito.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        CType(Me.PBIPTerminalGrey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBIPTerminalVer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBIPLojaGrey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBIPLojaVer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBAddGrey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBAddVer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.PnlSuperiorDepart.ResumeLayout(False)
        CType(Me.PBCancela, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGrava, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlMsg.ResumeLayout(False)
        CType(Me.PBClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBNao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBAllEmpresas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
