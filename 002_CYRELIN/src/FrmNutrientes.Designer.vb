Partial Class FrmNutrientes
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmNutrientes))
        Me.PnlSuperior = New System.Windows.Forms.Panel()
        Me.PBClose = New System.Windows.Forms.PictureBox()
        Me.lblNutrientes = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DGVNutrientes = New System.Windows.Forms.DataGridView()
        Me.PnlInferiorEsq = New System.Windows.Forms.Panel()
        Me.PnlSuperiorBlack = New System.Windows.Forms.Panel()
        Me.LblContador = New System.Windows.Forms.Label()
        Me.PBApagarProcura = New System.Windows.Forms.PictureBox()
        Me.LblProcurar = New System.Windows.Forms.Label()
        Me.TxtProcurar = New System.Windows.Forms.TextBox()
        Me.PnlDados = New System.Windows.Forms.Panel()
        Me.TxtDescricao4 = New System.Windows.Forms.TextBox()
        Me.TxtDescricao3 = New System.Windows.Forms.TextBox()
        Me.TxtDescricao2 = New System.Windows.Forms.TextBox()
        Me.TCIngredientes = New System.Windows.Forms.TabControl()
        Me.TPBarra = New System.Windows.Forms.TabPage()
        Me.TxtV10_2 = New System.Windows.Forms.TextBox()
        Me.TxtV10_1 = New System.Windows.Forms.TextBox()
        Me.TxtV9_2 = New System.Windows.Forms.TextBox()
        Me.TxtV9_1 = New System.Windows.Forms.TextBox()
        Me.TxtV8_2 = New System.Windows.Forms.TextBox()
        Me.TxtV8_1 = New System.Windows.Forms.TextBox()
        Me.TxtV7_2 = New System.Windows.Forms.TextBox()
        Me.TxtV7_1 = New System.Windows.Forms.TextBox()
        Me.TxtV6_2 = New System.Windows.Forms.TextBox()
        Me.TxtV6_1 = New System.Windows.Forms.TextBox()
        Me.TxtV5_2 = New System.Windows.Forms.TextBox()
        Me.TxtV5_1 = New System.Windows.Forms.TextBox()
        Me.TxtV4_2 = New System.Windows.Forms.TextBox()
        Me.TxtV4_1 = New System.Windows.Forms.TextBox()
        Me.TxtV3_2 = New System.Windows.Forms.TextBox()
        Me.TxtV3_1 = New System.Windows.Forms.TextBox()
        Me.TxtV2_2 = New System.Windows.Forms.TextBox()
        Me.TxtV2_1 = New System.Windows.Forms.TextBox()
        Me.TxtV1_2 = New System.Windows.Forms.TextBox()
        Me.TxtV1_1 = New System.Windows.Forms.TextBox()
        Me.TxtV10 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TxtV9 = New System.Windows.Forms.TextBox()
        Me.TxtV8 = New System.Windows.Forms.TextBox()
        Me.TxtV7 = New System.Windows.Forms.TextBox()
        Me.TxtV6 = New System.Windows.Forms.TextBox()
        Me.TxtV5 = New System.Windows.Forms.TextBox()
        Me.TxtV4 = New System.Windows.Forms.TextBox()
        Me.TxtV3 = New System.Windows.Forms.TextBox()
        Me.TxtV2 = New System.Windows.Forms.TextBox()
        Me.TxtV1 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TxtV20_2 = New System.Windows.Forms.TextBox()
        Me.TxtV20_1 = New System.Windows.Forms.TextBox()
        Me.TxtV19_2 = New System.Windows.Forms.TextBox()
        Me.TxtV19_1 = New System.Windows.Forms.TextBox()
        Me.TxtV18_2 = New System.Windows.Forms.TextBox()
        Me.TxtV18_1 = New System.Windows.Forms.TextBox()
        Me.TxtV17_2 = New System.Windows.Forms.TextBox()
        Me.TxtV17_1 = New System.Windows.Forms.TextBox()
        Me.TxtV16_2 = New System.Windows.Forms.TextBox()
        Me.TxtV16_1 = New System.Windows.Forms.TextBox()
        Me.TxtV15_2 = New System.Windows.Forms.TextBox()
        Me.TxtV15_1 = New System.Windows.Forms.TextBox()
        Me.TxtV14_2 = New System.Windows.Forms.TextBox()
        Me.TxtV14_1 = New System.Windows.Forms.TextBox()
        Me.TxtV13_2 = New System.Windows.Forms.TextBox()
        Me.TxtV13_1 = New System.Windows.Forms.TextBox()
        Me.TxtV12_2 = New System.Windows.Forms.TextBox()
        Me.TxtV12_1 = New System.Windows.Forms.TextBox()
        Me.TxtV11_2 = New System.Windows.Forms.TextBox()
        Me.TxtV11_1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtV20 = New System.Windows.Forms.TextBox()
        Me.TxtV19 = New System.Windows.Forms.TextBox()
        Me.TxtV18 = New System.Windows.Forms.TextBox()
        Me.TxtV17 = New System.Windows.Forms.TextBox()
        Me.TxtV16 = New System.Windows.Forms.TextBox()
        Me.TxtV15 = New System.Windows.Forms.TextBox()
        Me.TxtV14 = New System.Windows.Forms.TextBox()
        Me.TxtV13 = New System.Windows.Forms.TextBox()
        Me.TxtV12 = New System.Windows.Forms.TextBox()
        Me.TxtV11 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ChkEnviar = New System.Windows.Forms.CheckBox()
        Me.TxtDescricao1 = New System.Windows.Forms.TextBox()
        Me.TxtCodigo = New System.Windows.Forms.TextBox()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.PnlInferiorDir = New System.Windows.Forms.Panel()
        Me.PBEliminar = New System.Windows.Forms.PictureBox()
        Me.PBGuardar = New System.Windows.Forms.PictureBox()
        Me.PBAdicionar = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesselecionarTodosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PBReceber = New System.Windows.Forms.PictureBox()
        Me.PBEnviar = New System.Windows.Forms.PictureBox()
        Me.PnlSuperior.SuspendLayout()
        CType(Me.PBClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.DGVNutrientes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlSuperiorBlack.SuspendLayout()
        CType(Me.PBApagarProcura, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlDados.SuspendLayout()
        Me.TCIngredientes.SuspendLayout()
        Me.TPBarra.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.PnlInferiorDir.SuspendLayout()
        CType(Me.PBEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBAdicionar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PBReceber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEnviar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PnlSuperior
        '
        Me.PnlSuperior.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.PnlSuperior.Controls.Add(Me.PBClose)
        Me.PnlSuperior.Controls.Add(Me.lblNutrientes)
        Me.PnlSuperior.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperior.Location = New System.Drawing.Point(0, 0)
        Me.PnlSuperior.Name = "PnlSuperior"
        Me.PnlSuperior.Size = New System.Drawing.Size(1115, 38)
        Me.PnlSuperior.TabIndex = 83
        '
        'PBClose
        '
        Me.PBClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBClose.Image = CType(resources.GetObject("PBClose.Image"), System.Drawing.Image)
        Me.PBClose.Location = New System.Drawing.Point(1073, 3)
        Me.PBClose.Name = "PBClose"
        Me.PBClose.Size = New System.Drawing.Size(40, 30)
        Me.PBClose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBClose.TabIndex = 18
        Me.PBClose.TabStop = False
        '
        'lblNutrientes
        '
        Me.lblNutrientes.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNutrientes.ForeColor = System.Drawing.Color.White
        Me.lblNutrientes.Location = New System.Drawing.Point(12, 3)
        Me.lblNutrientes.Name = "lblNutrientes"
        Me.lblNutrientes.Size = New System.Drawing.Size(453, 30)
        Me.lblNutrientes.TabIndex = 4
        Me.lblNutrientes.Text = "NUTRIENTES"
        Me.lblNutrientes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.DGVNutrientes)
        Me.Panel1.Controls.Add(Me.PnlInferiorEsq)
        Me.Panel1.Controls.Add(Me.PnlSuperiorBlack)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 38)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(352, 479)
        Me.Panel1.TabIndex = 84
        '
        'DGVNutrientes
        '
        Me.DGVNutrientes.AllowUserToAddRows = False
        Me.DGVNutrientes.BackgroundColor = System.Drawing.Color.White
        Me.DGVNutrientes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVNutrientes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVNutrientes.Location = New System.Drawing.Point(0, 57)
        Me.DGVNutrientes.Name = "DGVNutrientes"
        Me.DGVNutrientes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVNutrientes.Size = New System.Drawing.Size(352, 377)
        Me.DGVNutrientes.TabIndex = 152
        '
        'PnlInferiorEsq
        '
        Me.PnlInferiorEsq.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PnlInferiorEsq.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlInferiorEsq.Location = New System.Drawing.Point(0, 434)
        Me.PnlInferiorEsq.Name = "PnlInferiorEsq"
        Me.PnlInferiorEsq.Size = New System.Drawing.Size(352, 45)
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
        Me.PnlSuperiorBlack.Size = New System.Drawing.Size(352, 57)
        Me.PnlSuperiorBlack.TabIndex = 86
        '
        'LblContador
        '
        Me.LblContador.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblContador.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblContador.ForeColor = System.Drawing.Color.White
        Me.LblContador.Location = New System.Drawing.Point(278, 24)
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
        Me.PnlDados.Controls.Add(Me.TxtDescricao4)
        Me.PnlDados.Controls.Add(Me.TxtDescricao3)
        Me.PnlDados.Controls.Add(Me.TxtDescricao2)
        Me.PnlDados.Controls.Add(Me.TCIngredientes)
        Me.PnlDados.Controls.Add(Me.ChkEnviar)
        Me.PnlDados.Controls.Add(Me.TxtDescricao1)
        Me.PnlDados.Controls.Add(Me.TxtCodigo)
        Me.PnlDados.Controls.Add(Me.LblCodigo)
        Me.PnlDados.Controls.Add(Me.PnlInferiorDir)
        Me.PnlDados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlDados.Location = New System.Drawing.Point(352, 38)
        Me.PnlDados.Name = "PnlDados"
        Me.PnlDados.Size = New System.Drawing.Size(763, 479)
        Me.PnlDados.TabIndex = 85
        '
        'TxtDescricao4
        '
        Me.TxtDescricao4.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtDescricao4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDescricao4.Location = New System.Drawing.Point(589, 85)
        Me.TxtDescricao4.MaxLength = 30
        Me.TxtDescricao4.Name = "TxtDescricao4"
        Me.TxtDescricao4.Size = New System.Drawing.Size(158, 22)
        Me.TxtDescricao4.TabIndex = 102
        '
        'TxtDescricao3
        '
        Me.TxtDescricao3.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtDescricao3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDescricao3.Location = New System.Drawing.Point(412, 85)
        Me.TxtDescricao3.MaxLength = 30
        Me.TxtDescricao3.Name = "TxtDescricao3"
        Me.TxtDescricao3.Size = New System.Drawing.Size(158, 22)
        Me.TxtDescricao3.TabIndex = 101
        '
        'TxtDescricao2
        '
        Me.TxtDescricao2.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtDescricao2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDescricao2.Location = New System.Drawing.Point(412, 57)
        Me.TxtDescricao2.MaxLength = 30
        Me.TxtDescricao2.Name = "TxtDescricao2"
        Me.TxtDescricao2.Size = New System.Drawing.Size(335, 22)
        Me.TxtDescricao2.TabIndex = 100
        '
        'TCIngredientes
        '
        Me.TCIngredientes.Controls.Add(Me.TPBarra)
        Me.TCIngredientes.Controls.Add(Me.TabPage1)
        Me.TCIngredientes.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TCIngredientes.Location = New System.Drawing.Point(0, 113)
        Me.TCIngredientes.Name = "TCIngredientes"
        Me.TCIngredientes.SelectedIndex = 0
        Me.TCIngredientes.Size = New System.Drawing.Size(763, 321)
        Me.TCIngredientes.TabIndex = 104
        '
        'TPBarra
        '
        Me.TPBarra.BackColor = System.Drawing.Color.White
        Me.TPBarra.Controls.Add(Me.TxtV10_2)
        Me.TPBarra.Controls.Add(Me.TxtV10_1)
        Me.TPBarra.Controls.Add(Me.TxtV9_2)
        Me.TPBarra.Controls.Add(Me.TxtV9_1)
        Me.TPBarra.Controls.Add(Me.TxtV8_2)
        Me.TPBarra.Controls.Add(Me.TxtV8_1)
        Me.TPBarra.Controls.Add(Me.TxtV7_2)
        Me.TPBarra.Controls.Add(Me.TxtV7_1)
        Me.TPBarra.Controls.Add(Me.TxtV6_2)
        Me.TPBarra.Controls.Add(Me.TxtV6_1)
        Me.TPBarra.Controls.Add(Me.TxtV5_2)
        Me.TPBarra.Controls.Add(Me.TxtV5_1)
        Me.TPBarra.Controls.Add(Me.TxtV4_2)
        Me.TPBarra.Controls.Add(Me.TxtV4_1)
        Me.TPBarra.Controls.Add(Me.TxtV3_2)
        Me.TPBarra.Controls.Add(Me.TxtV3_1)
        Me.TPBarra.Controls.Add(Me.TxtV2_2)
        Me.TPBarra.Controls.Add(Me.TxtV2_1)
        Me.TPBarra.Controls.Add(Me.TxtV1_2)
        Me.TPBarra.Controls.Add(Me.TxtV1_1)
        Me.TPBarra.Controls.Add(Me.TxtV10)
        Me.TPBarra.Controls.Add(Me.Label22)
        Me.TPBarra.Controls.Add(Me.TxtV9)
        Me.TPBarra.Controls.Add(Me.TxtV8)
        Me.TPBarra.Controls.Add(Me.TxtV7)
        Me.TPBarra.Controls.Add(Me.TxtV6)
        Me.TPBarra.Controls.Add(Me.TxtV5)
        Me.TPBarra.Controls.Add(Me.TxtV4)
        Me.TPBarra.Controls.Add(Me.TxtV3)
        Me.TPBarra.Controls.Add(Me.TxtV2)
        Me.TPBarra.Controls.Add(Me.TxtV1)
        Me.TPBarra.Controls.Add(Me.Label24)
        Me.TPBarra.Controls.Add(Me.Label26)
        Me.TPBarra.Controls.Add(Me.Label28)
        Me.TPBarra.Controls.Add(Me.Label30)
        Me.TPBarra.Controls.Add(Me.Label32)
        Me.TPBarra.Controls.Add(Me.Label34)
        Me.TPBarra.Controls.Add(Me.Label36)
        Me.TPBarra.Controls.Add(Me.Label38)
        Me.TPBarra.Controls.Add(Me.Label40)
        Me.TPBarra.Location = New System.Drawing.Point(4, 22)
        Me.TPBarra.Name = "TPBarra"
        Me.TPBarra.Size = New System.Drawing.Size(755, 295)
        Me.TPBarra.TabIndex = 2
        Me.TPBarra.Text = "  1-10  "
        '
        'TxtV10_2
        '
        Me.TxtV10_2.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV10_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV10_2.Location = New System.Drawing.Point(585, 267)
        Me.TxtV10_2.MaxLength = 30
        Me.TxtV10_2.Name = "TxtV10_2"
        Me.TxtV10_2.Size = New System.Drawing.Size(158, 22)
        Me.TxtV10_2.TabIndex = 212
        '
        'TxtV10_1
        '
        Me.TxtV10_1.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV10_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV10_1.Location = New System.Drawing.Point(408, 267)
        Me.TxtV10_1.MaxLength = 30
        Me.TxtV10_1.Name = "TxtV10_1"
        Me.TxtV10_1.Size = New System.Drawing.Size(171, 22)
        Me.TxtV10_1.TabIndex = 211
        '
        'TxtV9_2
        '
        Me.TxtV9_2.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV9_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV9_2.Location = New System.Drawing.Point(585, 239)
        Me.TxtV9_2.MaxLength = 30
        Me.TxtV9_2.Name = "TxtV9_2"
        Me.TxtV9_2.Size = New System.Drawing.Size(158, 22)
        Me.TxtV9_2.TabIndex = 210
        '
        'TxtV9_1
        '
        Me.TxtV9_1.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV9_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV9_1.Location = New System.Drawing.Point(408, 239)
        Me.TxtV9_1.MaxLength = 30
        Me.TxtV9_1.Name = "TxtV9_1"
        Me.TxtV9_1.Size = New System.Drawing.Size(171, 22)
        Me.TxtV9_1.TabIndex = 209
        '
        'TxtV8_2
        '
        Me.TxtV8_2.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV8_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV8_2.Location = New System.Drawing.Point(585, 211)
        Me.TxtV8_2.MaxLength = 30
        Me.TxtV8_2.Name = "TxtV8_2"
        Me.TxtV8_2.Size = New System.Drawing.Size(158, 22)
        Me.TxtV8_2.TabIndex = 208
        '
        'TxtV8_1
        '
        Me.TxtV8_1.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV8_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV8_1.Location = New System.Drawing.Point(408, 211)
        Me.TxtV8_1.MaxLength = 30
        Me.TxtV8_1.Name = "TxtV8_1"
        Me.TxtV8_1.Size = New System.Drawing.Size(171, 22)
        Me.TxtV8_1.TabIndex = 207
        '
        'TxtV7_2
        '
        Me.TxtV7_2.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV7_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV7_2.Location = New System.Drawing.Point(585, 183)
        Me.TxtV7_2.MaxLength = 30
        Me.TxtV7_2.Name = "TxtV7_2"
        Me.TxtV7_2.Size = New System.Drawing.Size(158, 22)
        Me.TxtV7_2.TabIndex = 206
        '
        'TxtV7_1
        '
        Me.TxtV7_1.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV7_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV7_1.Location = New System.Drawing.Point(408, 183)
        Me.TxtV7_1.MaxLength = 30
        Me.TxtV7_1.Name = "TxtV7_1"
        Me.TxtV7_1.Size = New System.Drawing.Size(171, 22)
        Me.TxtV7_1.TabIndex = 205
        '
        'TxtV6_2
        '
        Me.TxtV6_2.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV6_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV6_2.Location = New System.Drawing.Point(585, 155)
        Me.TxtV6_2.MaxLength = 30
        Me.TxtV6_2.Name = "TxtV6_2"
        Me.TxtV6_2.Size = New System.Drawing.Size(158, 22)
        Me.TxtV6_2.TabIndex = 204
        '
        'TxtV6_1
        '
        Me.TxtV6_1.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV6_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV6_1.Location = New System.Drawing.Point(408, 155)
        Me.TxtV6_1.MaxLength = 30
        Me.TxtV6_1.Name = "TxtV6_1"
        Me.TxtV6_1.Size = New System.Drawing.Size(171, 22)
        Me.TxtV6_1.TabIndex = 203
        '
        'TxtV5_2
        '
        Me.TxtV5_2.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV5_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV5_2.Location = New System.Drawing.Point(585, 127)
        Me.TxtV5_2.MaxLength = 30
        Me.TxtV5_2.Name = "TxtV5_2"
        Me.TxtV5_2.Size = New System.Drawing.Size(158, 22)
        Me.TxtV5_2.TabIndex = 202
        '
        'TxtV5_1
        '
        Me.TxtV5_1.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV5_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV5_1.Location = New System.Drawing.Point(408, 127)
        Me.TxtV5_1.MaxLength = 30
        Me.TxtV5_1.Name = "TxtV5_1"
        Me.TxtV5_1.Size = New System.Drawing.Size(171, 22)
        Me.TxtV5_1.TabIndex = 201
        '
        'TxtV4_2
        '
        Me.TxtV4_2.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV4_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV4_2.Location = New System.Drawing.Point(585, 99)
        Me.TxtV4_2.MaxLength = 30
        Me.TxtV4_2.Name = "TxtV4_2"
        Me.TxtV4_2.Size = New System.Drawing.Size(158, 22)
        Me.TxtV4_2.TabIndex = 200
        '
        'TxtV4_1
        '
        Me.TxtV4_1.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV4_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV4_1.Location = New System.Drawing.Point(408, 99)
        Me.TxtV4_1.MaxLength = 30
        Me.TxtV4_1.Name = "TxtV4_1"
        Me.TxtV4_1.Size = New System.Drawing.Size(171, 22)
        Me.TxtV4_1.TabIndex = 199
        '
        'TxtV3_2
        '
        Me.TxtV3_2.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV3_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV3_2.Location = New System.Drawing.Point(585, 71)
        Me.TxtV3_2.MaxLength = 30
        Me.TxtV3_2.Name = "TxtV3_2"
        Me.TxtV3_2.Size = New System.Drawing.Size(158, 22)
        Me.TxtV3_2.TabIndex = 198
        '
        'TxtV3_1
        '
        Me.TxtV3_1.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV3_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV3_1.Location = New System.Drawing.Point(408, 71)
        Me.TxtV3_1.MaxLength = 30
        Me.TxtV3_1.Name = "TxtV3_1"
        Me.TxtV3_1.Size = New System.Drawing.Size(171, 22)
        Me.TxtV3_1.TabIndex = 197
        '
        'TxtV2_2
        '
        Me.TxtV2_2.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV2_2.Location = New System.Drawing.Point(585, 43)
        Me.TxtV2_2.MaxLength = 30
        Me.TxtV2_2.Name = "TxtV2_2"
        Me.TxtV2_2.Size = New System.Drawing.Size(158, 22)
        Me.TxtV2_2.TabIndex = 196
        '
        'TxtV2_1
        '
        Me.TxtV2_1.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV2_1.Location = New System.Drawing.Point(408, 43)
        Me.TxtV2_1.MaxLength = 30
        Me.TxtV2_1.Name = "TxtV2_1"
        Me.TxtV2_1.Size = New System.Drawing.Size(171, 22)
        Me.TxtV2_1.TabIndex = 195
        '
        'TxtV1_2
        '
        Me.TxtV1_2.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV1_2.Location = New System.Drawing.Point(585, 15)
        Me.TxtV1_2.MaxLength = 30
        Me.TxtV1_2.Name = "TxtV1_2"
        Me.TxtV1_2.Size = New System.Drawing.Size(158, 22)
        Me.TxtV1_2.TabIndex = 194
        '
        'TxtV1_1
        '
        Me.TxtV1_1.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV1_1.Location = New System.Drawing.Point(408, 15)
        Me.TxtV1_1.MaxLength = 30
        Me.TxtV1_1.Name = "TxtV1_1"
        Me.TxtV1_1.Size = New System.Drawing.Size(171, 22)
        Me.TxtV1_1.TabIndex = 193
        '
        'TxtV10
        '
        Me.TxtV10.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV10.Location = New System.Drawing.Point(105, 267)
        Me.TxtV10.MaxLength = 40
        Me.TxtV10.Name = "TxtV10"
        Me.TxtV10.Size = New System.Drawing.Size(297, 22)
        Me.TxtV10.TabIndex = 191
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(71, 267)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(34, 22)
        Me.Label22.TabIndex = 192
        Me.Label22.Text = "10"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtV9
        '
        Me.TxtV9.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV9.Location = New System.Drawing.Point(105, 239)
        Me.TxtV9.MaxLength = 40
        Me.TxtV9.Name = "TxtV9"
        Me.TxtV9.Size = New System.Drawing.Size(297, 22)
        Me.TxtV9.TabIndex = 188
        '
        'TxtV8
        '
        Me.TxtV8.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV8.Location = New System.Drawing.Point(105, 211)
        Me.TxtV8.MaxLength = 40
        Me.TxtV8.Name = "TxtV8"
        Me.TxtV8.Size = New System.Drawing.Size(297, 22)
        Me.TxtV8.TabIndex = 185
        '
        'TxtV7
        '
        Me.TxtV7.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV7.Location = New System.Drawing.Point(105, 183)
        Me.TxtV7.MaxLength = 40
        Me.TxtV7.Name = "TxtV7"
        Me.TxtV7.Size = New System.Drawing.Size(297, 22)
        Me.TxtV7.TabIndex = 182
        '
        'TxtV6
        '
        Me.TxtV6.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV6.Location = New System.Drawing.Point(105, 155)
        Me.TxtV6.MaxLength = 40
        Me.TxtV6.Name = "TxtV6"
        Me.TxtV6.Size = New System.Drawing.Size(297, 22)
        Me.TxtV6.TabIndex = 179
        '
        'TxtV5
        '
        Me.TxtV5.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV5.Location = New System.Drawing.Point(105, 127)
        Me.TxtV5.MaxLength = 40
        Me.TxtV5.Name = "TxtV5"
        Me.TxtV5.Size = New System.Drawing.Size(297, 22)
        Me.TxtV5.TabIndex = 176
        '
        'TxtV4
        '
        Me.TxtV4.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV4.Location = New System.Drawing.Point(105, 99)
        Me.TxtV4.MaxLength = 40
        Me.TxtV4.Name = "TxtV4"
        Me.TxtV4.Size = New System.Drawing.Size(297, 22)
        Me.TxtV4.TabIndex = 173
        '
        'TxtV3
        '
        Me.TxtV3.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV3.Location = New System.Drawing.Point(105, 71)
        Me.TxtV3.MaxLength = 40
        Me.TxtV3.Name = "TxtV3"
        Me.TxtV3.Size = New System.Drawing.Size(297, 22)
        Me.TxtV3.TabIndex = 170
        '
        'TxtV2
        '
        Me.TxtV2.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV2.Location = New System.Drawing.Point(105, 43)
        Me.TxtV2.MaxLength = 40
        Me.TxtV2.Name = "TxtV2"
        Me.TxtV2.Size = New System.Drawing.Size(297, 22)
        Me.TxtV2.TabIndex = 167
        '
        'TxtV1
        '
        Me.TxtV1.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV1.Location = New System.Drawing.Point(105, 15)
        Me.TxtV1.MaxLength = 40
        Me.TxtV1.Name = "TxtV1"
        Me.TxtV1.Size = New System.Drawing.Size(297, 22)
        Me.TxtV1.TabIndex = 164
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(71, 239)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(34, 22)
        Me.Label24.TabIndex = 189
        Me.Label24.Text = "9"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(71, 211)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(34, 22)
        Me.Label26.TabIndex = 186
        Me.Label26.Text = "8"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(71, 183)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(34, 22)
        Me.Label28.TabIndex = 183
        Me.Label28.Text = "7"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(71, 155)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(34, 22)
        Me.Label30.TabIndex = 180
        Me.Label30.Text = "6"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(71, 127)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(34, 22)
        Me.Label32.TabIndex = 177
        Me.Label32.Text = "5"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(71, 99)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(34, 22)
        Me.Label34.TabIndex = 174
        Me.Label34.Text = "4"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(71, 71)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(34, 22)
        Me.Label36.TabIndex = 171
        Me.Label36.Text = "3"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(71, 43)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(34, 22)
        Me.Label38.TabIndex = 168
        Me.Label38.Text = "2"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(71, 15)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(34, 22)
        Me.Label40.TabIndex = 165
        Me.Label40.Text = "1"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TxtV20_2)
        Me.TabPage1.Controls.Add(Me.TxtV20_1)
        Me.TabPage1.Controls.Add(Me.TxtV19_2)
        Me.TabPage1.Controls.Add(Me.TxtV19_1)
        Me.TabPage1.Controls.Add(Me.TxtV18_2)
        Me.TabPage1.Controls.Add(Me.TxtV18_1)
        Me.TabPage1.Controls.Add(Me.TxtV17_2)
        Me.TabPage1.Controls.Add(Me.TxtV17_1)
        Me.TabPage1.Controls.Add(Me.TxtV16_2)
        Me.TabPage1.Controls.Add(Me.TxtV16_1)
        Me.TabPage1.Controls.Add(Me.TxtV15_2)
        Me.TabPage1.Controls.Add(Me.TxtV15_1)
        Me.TabPage1.Controls.Add(Me.TxtV14_2)
        Me.TabPage1.Controls.Add(Me.TxtV14_1)
        Me.TabPage1.Controls.Add(Me.TxtV13_2)
        Me.TabPage1.Controls.Add(Me.TxtV13_1)
        Me.TabPage1.Controls.Add(Me.TxtV12_2)
        Me.TabPage1.Controls.Add(Me.TxtV12_1)
        Me.TabPage1.Controls.Add(Me.TxtV11_2)
        Me.TabPage1.Controls.Add(Me.TxtV11_1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.TxtV20)
        Me.TabPage1.Controls.Add(Me.TxtV19)
        Me.TabPage1.Controls.Add(Me.TxtV18)
        Me.TabPage1.Controls.Add(Me.TxtV17)
        Me.TabPage1.Controls.Add(Me.TxtV16)
        Me.TabPage1.Controls.Add(Me.TxtV15)
        Me.TabPage1.Controls.Add(Me.TxtV14)
        Me.TabPage1.Controls.Add(Me.TxtV13)
        Me.TabPage1.Controls.Add(Me.TxtV12)
        Me.TabPage1.Controls.Add(Me.TxtV11)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(755, 295)
        Me.TabPage1.TabIndex = 3
        Me.TabPage1.Text = "  11-20  "
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TxtV20_2
        '
        Me.TxtV20_2.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV20_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV20_2.Location = New System.Drawing.Point(585, 267)
        Me.TxtV20_2.MaxLength = 30
        Me.TxtV20_2.Name = "TxtV20_2"
        Me.TxtV20_2.Size = New System.Drawing.Size(158, 22)
        Me.TxtV20_2.TabIndex = 242
        '
        'TxtV20_1
        '
        Me.TxtV20_1.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV20_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV20_1.Location = New System.Drawing.Point(408, 267)
        Me.TxtV20_1.MaxLength = 30
        Me.TxtV20_1.Name = "TxtV20_1"
        Me.TxtV20_1.Size = New System.Drawing.Size(171, 22)
        Me.TxtV20_1.TabIndex = 241
        '
        'TxtV19_2
        '
        Me.TxtV19_2.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV19_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV19_2.Location = New System.Drawing.Point(585, 239)
        Me.TxtV19_2.MaxLength = 30
        Me.TxtV19_2.Name = "TxtV19_2"
        Me.TxtV19_2.Size = New System.Drawing.Size(158, 22)
        Me.TxtV19_2.TabIndex = 240
        '
        'TxtV19_1
        '
        Me.TxtV19_1.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV19_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV19_1.Location = New System.Drawing.Point(408, 239)
        Me.TxtV19_1.MaxLength = 30
        Me.TxtV19_1.Name = "TxtV19_1"
        Me.TxtV19_1.Size = New System.Drawing.Size(171, 22)
        Me.TxtV19_1.TabIndex = 239
        '
        'TxtV18_2
        '
        Me.TxtV18_2.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV18_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV18_2.Location = New System.Drawing.Point(585, 211)
        Me.TxtV18_2.MaxLength = 30
        Me.TxtV18_2.Name = "TxtV18_2"
        Me.TxtV18_2.Size = New System.Drawing.Size(158, 22)
        Me.TxtV18_2.TabIndex = 238
        '
        'TxtV18_1
        '
        Me.TxtV18_1.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV18_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV18_1.Location = New System.Drawing.Point(408, 211)
        Me.TxtV18_1.MaxLength = 30
        Me.TxtV18_1.Name = "TxtV18_1"
        Me.TxtV18_1.Size = New System.Drawing.Size(171, 22)
        Me.TxtV18_1.TabIndex = 237
        '
        'TxtV17_2
        '
        Me.TxtV17_2.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV17_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV17_2.Location = New System.Drawing.Point(585, 183)
        Me.TxtV17_2.MaxLength = 30
        Me.TxtV17_2.Name = "TxtV17_2"
        Me.TxtV17_2.Size = New System.Drawing.Size(158, 22)
        Me.TxtV17_2.TabIndex = 236
        '
        'TxtV17_1
        '
        Me.TxtV17_1.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV17_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV17_1.Location = New System.Drawing.Point(408, 183)
        Me.TxtV17_1.MaxLength = 30
        Me.TxtV17_1.Name = "TxtV17_1"
        Me.TxtV17_1.Size = New System.Drawing.Size(171, 22)
        Me.TxtV17_1.TabIndex = 235
        '
        'TxtV16_2
        '
        Me.TxtV16_2.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV16_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV16_2.Location = New System.Drawing.Point(585, 155)
        Me.TxtV16_2.MaxLength = 30
        Me.TxtV16_2.Name = "TxtV16_2"
        Me.TxtV16_2.Size = New System.Drawing.Size(158, 22)
        Me.TxtV16_2.TabIndex = 234
        '
        'TxtV16_1
        '
        Me.TxtV16_1.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV16_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV16_1.Location = New System.Drawing.Point(408, 155)
        Me.TxtV16_1.MaxLength = 30
        Me.TxtV16_1.Name = "TxtV16_1"
        Me.TxtV16_1.Size = New System.Drawing.Size(171, 22)
        Me.TxtV16_1.TabIndex = 233
        '
        'TxtV15_2
        '
        Me.TxtV15_2.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV15_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV15_2.Location = New System.Drawing.Point(585, 127)
        Me.TxtV15_2.MaxLength = 30
        Me.TxtV15_2.Name = "TxtV15_2"
        Me.TxtV15_2.Size = New System.Drawing.Size(158, 22)
        Me.TxtV15_2.TabIndex = 232
        '
        'TxtV15_1
        '
        Me.TxtV15_1.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV15_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV15_1.Location = New System.Drawing.Point(408, 127)
        Me.TxtV15_1.MaxLength = 30
        Me.TxtV15_1.Name = "TxtV15_1"
        Me.TxtV15_1.Size = New System.Drawing.Size(171, 22)
        Me.TxtV15_1.TabIndex = 231
        '
        'TxtV14_2
        '
        Me.TxtV14_2.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV14_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV14_2.Location = New System.Drawing.Point(585, 99)
        Me.TxtV14_2.MaxLength = 30
        Me.TxtV14_2.Name = "TxtV14_2"
        Me.TxtV14_2.Size = New System.Drawing.Size(158, 22)
        Me.TxtV14_2.TabIndex = 230
        '
        'TxtV14_1
        '
        Me.TxtV14_1.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV14_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV14_1.Location = New System.Drawing.Point(408, 99)
        Me.TxtV14_1.MaxLength = 30
        Me.TxtV14_1.Name = "TxtV14_1"
        Me.TxtV14_1.Size = New System.Drawing.Size(171, 22)
        Me.TxtV14_1.TabIndex = 229
        '
        'TxtV13_2
        '
        Me.TxtV13_2.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV13_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV13_2.Location = New System.Drawing.Point(585, 71)
        Me.TxtV13_2.MaxLength = 30
        Me.TxtV13_2.Name = "TxtV13_2"
        Me.TxtV13_2.Size = New System.Drawing.Size(158, 22)
        Me.TxtV13_2.TabIndex = 228
        '
        'TxtV13_1
        '
        Me.TxtV13_1.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV13_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV13_1.Location = New System.Drawing.Point(408, 71)
        Me.TxtV13_1.MaxLength = 30
        Me.TxtV13_1.Name = "TxtV13_1"
        Me.TxtV13_1.Size = New System.Drawing.Size(171, 22)
        Me.TxtV13_1.TabIndex = 227
        '
        'TxtV12_2
        '
        Me.TxtV12_2.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV12_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV12_2.Location = New System.Drawing.Point(585, 43)
        Me.TxtV12_2.MaxLength = 30
        Me.TxtV12_2.Name = "TxtV12_2"
        Me.TxtV12_2.Size = New System.Drawing.Size(158, 22)
        Me.TxtV12_2.TabIndex = 226
        '
        'TxtV12_1
        '
        Me.TxtV12_1.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV12_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV12_1.Location = New System.Drawing.Point(408, 43)
        Me.TxtV12_1.MaxLength = 30
        Me.TxtV12_1.Name = "TxtV12_1"
        Me.TxtV12_1.Size = New System.Drawing.Size(171, 22)
        Me.TxtV12_1.TabIndex = 225
        '
        'TxtV11_2
        '
        Me.TxtV11_2.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV11_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV11_2.Location = New System.Drawing.Point(585, 15)
        Me.TxtV11_2.MaxLength = 30
        Me.TxtV11_2.Name = "TxtV11_2"
        Me.TxtV11_2.Size = New System.Drawing.Size(158, 22)
        Me.TxtV11_2.TabIndex = 224
        '
        'TxtV11_1
        '
        Me.TxtV11_1.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV11_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV11_1.Location = New System.Drawing.Point(408, 15)
        Me.TxtV11_1.MaxLength = 30
        Me.TxtV11_1.Name = "TxtV11_1"
        Me.TxtV11_1.Size = New System.Drawing.Size(171, 22)
        Me.TxtV11_1.TabIndex = 223
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(71, 267)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 22)
        Me.Label2.TabIndex = 222
        Me.Label2.Text = "20"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtV20
        '
        Me.TxtV20.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV20.Location = New System.Drawing.Point(105, 267)
        Me.TxtV20.MaxLength = 40
        Me.TxtV20.Name = "TxtV20"
        Me.TxtV20.Size = New System.Drawing.Size(297, 22)
        Me.TxtV20.TabIndex = 221
        '
        'TxtV19
        '
        Me.TxtV19.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV19.Location = New System.Drawing.Point(105, 239)
        Me.TxtV19.MaxLength = 40
        Me.TxtV19.Name = "TxtV19"
        Me.TxtV19.Size = New System.Drawing.Size(297, 22)
        Me.TxtV19.TabIndex = 218
        '
        'TxtV18
        '
        Me.TxtV18.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV18.Location = New System.Drawing.Point(105, 211)
        Me.TxtV18.MaxLength = 40
        Me.TxtV18.Name = "TxtV18"
        Me.TxtV18.Size = New System.Drawing.Size(297, 22)
        Me.TxtV18.TabIndex = 215
        '
        'TxtV17
        '
        Me.TxtV17.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV17.Location = New System.Drawing.Point(105, 183)
        Me.TxtV17.MaxLength = 40
        Me.TxtV17.Name = "TxtV17"
        Me.TxtV17.Size = New System.Drawing.Size(297, 22)
        Me.TxtV17.TabIndex = 212
        '
        'TxtV16
        '
        Me.TxtV16.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV16.Location = New System.Drawing.Point(105, 155)
        Me.TxtV16.MaxLength = 40
        Me.TxtV16.Name = "TxtV16"
        Me.TxtV16.Size = New System.Drawing.Size(297, 22)
        Me.TxtV16.TabIndex = 209
        '
        'TxtV15
        '
        Me.TxtV15.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV15.Location = New System.Drawing.Point(105, 127)
        Me.TxtV15.MaxLength = 40
        Me.TxtV15.Name = "TxtV15"
        Me.TxtV15.Size = New System.Drawing.Size(297, 22)
        Me.TxtV15.TabIndex = 206
        '
        'TxtV14
        '
        Me.TxtV14.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV14.Location = New System.Drawing.Point(105, 99)
        Me.TxtV14.MaxLength = 40
        Me.TxtV14.Name = "TxtV14"
        Me.TxtV14.Size = New System.Drawing.Size(297, 22)
        Me.TxtV14.TabIndex = 203
        '
        'TxtV13
        '
        Me.TxtV13.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV13.Location = New System.Drawing.Point(105, 71)
        Me.TxtV13.MaxLength = 40
        Me.TxtV13.Name = "TxtV13"
        Me.TxtV13.Size = New System.Drawing.Size(297, 22)
        Me.TxtV13.TabIndex = 200
        '
        'TxtV12
        '
        Me.TxtV12.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV12.Location = New System.Drawing.Point(105, 43)
        Me.TxtV12.MaxLength = 40
        Me.TxtV12.Name = "TxtV12"
        Me.TxtV12.Size = New System.Drawing.Size(297, 22)
        Me.TxtV12.TabIndex = 197
        '
        'TxtV11
        '
        Me.TxtV11.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV11.Location = New System.Drawing.Point(105, 15)
        Me.TxtV11.MaxLength = 40
        Me.TxtV11.Name = "TxtV11"
        Me.TxtV11.Size = New System.Drawing.Size(297, 22)
        Me.TxtV11.TabIndex = 194
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(71, 239)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 22)
        Me.Label4.TabIndex = 219
        Me.Label4.Text = "19"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(71, 211)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 22)
        Me.Label6.TabIndex = 216
        Me.Label6.Text = "18"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(71, 183)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(34, 22)
        Me.Label8.TabIndex = 213
        Me.Label8.Text = "17"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(71, 155)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(34, 22)
        Me.Label10.TabIndex = 210
        Me.Label10.Text = "16"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(71, 127)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(34, 22)
        Me.Label12.TabIndex = 207
        Me.Label12.Text = "15"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(71, 99)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(34, 22)
        Me.Label14.TabIndex = 204
        Me.Label14.Text = "14"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(71, 71)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(34, 22)
        Me.Label16.TabIndex = 201
        Me.Label16.Text = "13"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(71, 43)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(34, 22)
        Me.Label18.TabIndex = 198
        Me.Label18.Text = "12"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(71, 15)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(34, 22)
        Me.Label20.TabIndex = 195
        Me.Label20.Text = "11"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ChkEnviar
        '
        Me.ChkEnviar.AutoSize = True
        Me.ChkEnviar.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkEnviar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkEnviar.Location = New System.Drawing.Point(163, 57)
        Me.ChkEnviar.Name = "ChkEnviar"
        Me.ChkEnviar.Size = New System.Drawing.Size(66, 19)
        Me.ChkEnviar.TabIndex = 103
        Me.ChkEnviar.Text = "Enviar"
        Me.ChkEnviar.UseVisualStyleBackColor = True
        '
        'TxtDescricao1
        '
        Me.TxtDescricao1.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtDescricao1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDescricao1.Location = New System.Drawing.Point(412, 29)
        Me.TxtDescricao1.MaxLength = 30
        Me.TxtDescricao1.Name = "TxtDescricao1"
        Me.TxtDescricao1.Size = New System.Drawing.Size(335, 22)
        Me.TxtDescricao1.TabIndex = 99
        '
        'TxtCodigo
        '
        Me.TxtCodigo.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtCodigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodigo.Location = New System.Drawing.Point(163, 29)
        Me.TxtCodigo.MaxLength = 30
        Me.TxtCodigo.Name = "TxtCodigo"
        Me.TxtCodigo.Size = New System.Drawing.Size(243, 22)
        Me.TxtCodigo.TabIndex = 98
        '
        'LblCodigo
        '
        Me.LblCodigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.ForeColor = System.Drawing.Color.Black
        Me.LblCodigo.Location = New System.Drawing.Point(48, 31)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(109, 17)
        Me.LblCodigo.TabIndex = 94
        Me.LblCodigo.Text = "Nutriente"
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
        Me.PnlInferiorDir.Size = New System.Drawing.Size(763, 45)
        Me.PnlInferiorDir.TabIndex = 60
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
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(180, 48)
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
        'PBReceber
        '
        Me.PBReceber.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBReceber.Image = CType(resources.GetObject("PBReceber.Image"), System.Drawing.Image)
        Me.PBReceber.Location = New System.Drawing.Point(274, 6)
        Me.PBReceber.Name = "PBReceber"
        Me.PBReceber.Size = New System.Drawing.Size(34, 35)
        Me.PBReceber.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBReceber.TabIndex = 26
        Me.PBReceber.TabStop = False
        '
        'PBEnviar
        '
        Me.PBEnviar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBEnviar.Image = CType(resources.GetObject("PBEnviar.Image"), System.Drawing.Image)
        Me.PBEnviar.Location = New System.Drawing.Point(210, 6)
        Me.PBEnviar.Name = "PBEnviar"
        Me.PBEnviar.Size = New System.Drawing.Size(34, 35)
        Me.PBEnviar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBEnviar.TabIndex = 25
        Me.PBEnviar.TabStop = False
        '
        'FrmNutrientes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1115, 517)
        Me.Controls.Add(Me.PnlDados)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PnlSuperior)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmNutrientes"
        Me.Text = "FrmNutrientes"
        Me.PnlSuperior.ResumeLayout(False)
        CType(Me.PBClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.DGVNutrientes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlSuperiorBlack.ResumeLayout(False)
        Me.PnlSuperiorBlack.PerformLayout()
        CType(Me.PBApagarProcura, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlDados.ResumeLayout(False)
        Me.PnlDados.PerformLayout()
        Me.TCIngredientes.ResumeLayout(False)
        Me.TPBarra.ResumeLayout(False)
        Me.TPBarra.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.PnlInferiorDir.ResumeLayout(False)
        CType(Me.PBEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBAdicionar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PBReceber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEnviar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
