Partial Class FrmEnviarArtigos
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmEnviarArtigos))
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
        Me.PnlSuperiorBlack = New System.Windows.Forms.Panel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.TxtControloFNome2 = New System.Windows.Forms.TextBox()
        Me.TxtControloF2 = New System.Windows.Forms.TextBox()
        Me.TxtControloFNome = New System.Windows.Forms.TextBox()
        Me.TxtControloF = New System.Windows.Forms.TextBox()
        Me.LblProximo = New System.Windows.Forms.Label()
        Me.PBEnviar = New System.Windows.Forms.PictureBox()
        Me.LblVoltar = New System.Windows.Forms.Label()
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSEnviarVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCancelarVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PBCancelar = New System.Windows.Forms.PictureBox()
        Me.PnlSuperior = New System.Windows.Forms.Panel()
        Me.LblNome = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PnlSelecao = New System.Windows.Forms.Panel()
        Me.LblProgressoEnvio = New System.Windows.Forms.Label()
        Me.Lbl3 = New System.Windows.Forms.Label()
        Me.Lbl2 = New System.Windows.Forms.Label()
        Me.LblSelecionar = New System.Windows.Forms.Label()
        Me.LblSelecTaxas = New System.Windows.Forms.Label()
        Me.Lbl1 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.OvalShape2 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OS1 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape1 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.PBEditadoImg = New System.Windows.Forms.PictureBox()
        Me.LblLegenda = New System.Windows.Forms.Label()
        Me.LblContadorArt = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.PBApagarPesqArt = New System.Windows.Forms.PictureBox()
        Me.TxtProcurarArtigos = New System.Windows.Forms.TextBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PBChkPrGrey = New System.Windows.Forms.PictureBox()
        Me.PBChkPrVer = New System.Windows.Forms.PictureBox()
        Me.LblPreco = New System.Windows.Forms.Label()
        Me.LblDetalhes = New System.Windows.Forms.Label()
        Me.ChkPrecos = New System.Windows.Forms.CheckBox()
        Me.PBChkDetGrey = New System.Windows.Forms.PictureBox()
        Me.PBChkDetVer = New System.Windows.Forms.PictureBox()
        Me.PBEditados = New System.Windows.Forms.PictureBox()
        Me.PBTodos = New System.Windows.Forms.PictureBox()
        Me.LblEditados = New System.Windows.Forms.Label()
        Me.LblTodos = New System.Windows.Forms.Label()
        Me.ChKDetalhes = New System.Windows.Forms.CheckBox()
        Me.LBLCDescricao = New System.Windows.Forms.Label()
        Me.LblCCodigo = New System.Windows.Forms.Label()
        Me.LblIndicacao = New System.Windows.Forms.Label()
        Me.LblTexto = New System.Windows.Forms.Label()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PBApagarPesquisa = New System.Windows.Forms.PictureBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.PBChkVerF = New System.Windows.Forms.PictureBox()
        Me.ChkTodas = New System.Windows.Forms.CheckBox()
        Me.LblDescFamilia = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TxtProcurarFamilias = New System.Windows.Forms.TextBox()
        Me.LblSelectF = New System.Windows.Forms.Label()
        Me.LblFamilias = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.LblContadorFam = New System.Windows.Forms.Label()
        Me.PnlFamilias = New System.Windows.Forms.Panel()
        Me.DGVFamilias = New System.Windows.Forms.DataGridView()
        Me.NomeFamilia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodFamilia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PnlArtigos = New System.Windows.Forms.Panel()
        Me.DGVArtigos = New System.Windows.Forms.DataGridView()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Codigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Designacao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Enviar = New System.Windows.Forms.DataGridViewImageColumn()
        Me.SelectedDet = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Flg_Preco = New System.Windows.Forms.DataGridViewImageColumn()
        Me.SelectedPr = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PnlSuperiorBlack.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEnviar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlSuperior.SuspendLayout()
        Me.PnlSelecao.SuspendLayout()
        Me.Panel16.SuspendLayout()
        CType(Me.PBEditadoImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.PBApagarPesqArt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBChkPrGrey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBChkPrVer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBChkDetGrey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBChkDetVer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEditados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBTodos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.PBApagarPesquisa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.PBChkVerF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel15.SuspendLayout()
        Me.PnlFamilias.SuspendLayout()
        CType(Me.DGVFamilias, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlArtigos.SuspendLayout()
        CType(Me.DGVArtigos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PnlSuperiorBlack
        '
        Me.PnlSuperiorBlack.BackColor = System.Drawing.Color.White
        Me.PnlSuperiorBlack.Controls.Add(Me.Button1)
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox4)
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox9)
        Me.PnlSuperiorBlack.Controls.Add(Me.TxtControloFNome2)
        Me.PnlSuperiorBlack.Controls.Add(Me.TxtControloF2)
        Me.PnlSuperiorBlack.Controls.Add(Me.TxtControloFNome)
        Me.PnlSuperiorBlack.Controls.Add(Me.TxtControloF)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblProximo)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBEnviar)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblVoltar)
        Me.PnlSuperiorBlack.Controls.Add(Me.ShapeContainer5)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBCancelar)
        Me.PnlSuperiorBlack.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlSuperiorBlack.Location = New System.Drawing.Point(22, 542)
        Me.PnlSuperiorBlack.Name = "PnlSuperiorBlack"
        Me.PnlSuperiorBlack.Size = New System.Drawing.Size(1156, 58)
        Me.PnlSuperiorBlack.TabIndex = 183
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.ErrorImage = Nothing
        Me.PictureBox4.Image = My.Resources.Resources.voltar_1_16x16
        Me.PictureBox4.Location = New System.Drawing.Point(26, 18)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(30, 20)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox4.TabIndex = 97
        Me.PictureBox4.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox9.BackColor = System.Drawing.Color.White
        Me.PictureBox9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox9.ErrorImage = Nothing
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(1002, 19)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(30, 20)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox9.TabIndex = 171
        Me.PictureBox9.TabStop = False
        '
        'TxtControloFNome2
        '
        Me.TxtControloFNome2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtControloFNome2.Location = New System.Drawing.Point(702, 27)
        Me.TxtControloFNome2.Name = "TxtControloFNome2"
        Me.TxtControloFNome2.Size = New System.Drawing.Size(154, 22)
        Me.TxtControloFNome2.TabIndex = 181
        Me.TxtControloFNome2.Visible = False
        '
        'TxtControloF2
        '
        Me.TxtControloF2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtControloF2.Location = New System.Drawing.Point(666, 13)
        Me.TxtControloF2.Name = "TxtControloF2"
        Me.TxtControloF2.Size = New System.Drawing.Size(154, 22)
        Me.TxtControloF2.TabIndex = 180
        Me.TxtControloF2.Visible = False
        '
        'TxtControloFNome
        '
        Me.TxtControloFNome.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtControloFNome.Location = New System.Drawing.Point(321, 25)
        Me.TxtControloFNome.Name = "TxtControloFNome"
        Me.TxtControloFNome.Size = New System.Drawing.Size(154, 22)
        Me.TxtControloFNome.TabIndex = 179
        Me.TxtControloFNome.Visible = False
        '
        'TxtControloF
        '
        Me.TxtControloF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtControloF.Location = New System.Drawing.Point(300, 9)
        Me.TxtControloF.Name = "TxtControloF"
        Me.TxtControloF.Size = New System.Drawing.Size(154, 22)
        Me.TxtControloF.TabIndex = 178
        Me.TxtControloF.Visible = False
        '
        'LblProximo
        '
        Me.LblProximo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblProximo.BackColor = System.Drawing.Color.White
        Me.LblProximo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblProximo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblProximo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.LblProximo.Location = New System.Drawing.Point(1028, 18)
        Me.LblProximo.Name = "LblProximo"
        Me.LblProximo.Size = New System.Drawing.Size(106, 20)
        Me.LblProximo.TabIndex = 168
        Me.LblProximo.Text = "PRÓXIMO PASSO"
        Me.LblProximo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PBEnviar
        '
        Me.PBEnviar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBEnviar.BackColor = System.Drawing.Color.White
        Me.PBEnviar.BackgroundImage = CType(resources.GetObject("PBEnviar.BackgroundImage"), System.Drawing.Image)
        Me.PBEnviar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PBEnviar.Location = New System.Drawing.Point(989, 8)
        Me.PBEnviar.Name = "PBEnviar"
        Me.PBEnviar.Size = New System.Drawing.Size(153, 44)
        Me.PBEnviar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEnviar.TabIndex = 166
        Me.PBEnviar.TabStop = False
        '
        'LblVoltar
        '
        Me.LblVoltar.BackColor = System.Drawing.Color.White
        Me.LblVoltar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblVoltar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVoltar.ForeColor = System.Drawing.Color.Black
        Me.LblVoltar.Location = New System.Drawing.Point(49, 18)
        Me.LblVoltar.Name = "LblVoltar"
        Me.LblVoltar.Size = New System.Drawing.Size(66, 20)
        Me.LblVoltar.TabIndex = 165
        Me.LblVoltar.Text = "VOLTAR"
        Me.LblVoltar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ShapeContainer5
        '
        Me.ShapeContainer5.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer5.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSEnviarVer, Me.RSCancelarVer})
        Me.ShapeContainer5.Size = New System.Drawing.Size(1156, 58)
        Me.ShapeContainer5.TabIndex = 172
        Me.ShapeContainer5.TabStop = False
        '
        'RSEnviarVer
        '
        Me.RSEnviarVer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSEnviarVer.BorderColor = System.Drawing.Color.White
        Me.RSEnviarVer.CornerRadius = 3
        Me.RSEnviarVer.Location = New System.Drawing.Point(995, 13)
        Me.RSEnviarVer.Name = "RSEnviarVer"
        Me.RSEnviarVer.Size = New System.Drawing.Size(141, 32)
        Me.RSEnviarVer.Visible = False
        '
        'RSCancelarVer
        '
        Me.RSCancelarVer.BorderColor = System.Drawing.Color.White
        Me.RSCancelarVer.CornerRadius = 3
        Me.RSCancelarVer.Location = New System.Drawing.Point(14, 12)
        Me.RSCancelarVer.Name = "RSCancelarVer"
        Me.RSCancelarVer.Size = New System.Drawing.Size(104, 31)
        Me.RSCancelarVer.Visible = False
        '
        'PBCancelar
        '
        Me.PBCancelar.BackColor = System.Drawing.Color.White
        Me.PBCancelar.BackgroundImage = CType(resources.GetObject("PBCancelar.BackgroundImage"), System.Drawing.Image)
        Me.PBCancelar.Location = New System.Drawing.Point(8, 7)
        Me.PBCancelar.Name = "PBCancelar"
        Me.PBCancelar.Size = New System.Drawing.Size(118, 44)
        Me.PBCancelar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBCancelar.TabIndex = 96
        Me.PBCancelar.TabStop = False
        '
        'PnlSuperior
        '
        Me.PnlSuperior.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.PnlSuperior.Controls.Add(Me.LblNome)
        Me.PnlSuperior.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperior.Location = New System.Drawing.Point(22, 0)
        Me.PnlSuperior.Name = "PnlSuperior"
        Me.PnlSuperior.Size = New System.Drawing.Size(1156, 41)
        Me.PnlSuperior.TabIndex = 182
        '
        'LblNome
        '
        Me.LblNome.BackColor = System.Drawing.Color.Transparent
        Me.LblNome.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNome.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LblNome.Location = New System.Drawing.Point(12, 7)
        Me.LblNome.Name = "LblNome"
        Me.LblNome.Size = New System.Drawing.Size(218, 29)
        Me.LblNome.TabIndex = 91
        Me.LblNome.Text = "ENVIAR ARTIGOS"
        Me.LblNome.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.Location = New System.Drawing.Point(1178, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(22, 600)
        Me.Panel5.TabIndex = 181
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(22, 600)
        Me.Panel3.TabIndex = 180
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(22, 108)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1156, 24)
        Me.Panel2.TabIndex = 185
        '
        'PnlSelecao
        '
        Me.PnlSelecao.BackColor = System.Drawing.Color.White
        Me.PnlSelecao.Controls.Add(Me.LblProgressoEnvio)
        Me.PnlSelecao.Controls.Add(Me.Lbl3)
        Me.PnlSelecao.Controls.Add(Me.Lbl2)
        Me.PnlSelecao.Controls.Add(Me.LblSelecionar)
        Me.PnlSelecao.Controls.Add(Me.LblSelecTaxas)
        Me.PnlSelecao.Controls.Add(Me.Lbl1)
        Me.PnlSelecao.Controls.Add(Me.ShapeContainer1)
        Me.PnlSelecao.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSelecao.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PnlSelecao.Location = New System.Drawing.Point(22, 41)
        Me.PnlSelecao.Name = "PnlSelecao"
        Me.PnlSelecao.Size = New System.Drawing.Size(1156, 67)
        Me.PnlSelecao.TabIndex = 184
        Me.PnlSelecao.Visible = False
        '
        'LblProgressoEnvio
        '
        Me.LblProgressoEnvio.AutoSize = True
        Me.LblProgressoEnvio.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblProgressoEnvio.ForeColor = System.Drawing.Color.Silver
        Me.LblProgressoEnvio.Location = New System.Drawing.Point(545, 23)
        Me.LblProgressoEnvio.Name = "LblProgressoEnvio"
        Me.LblProgressoEnvio.Size = New System.Drawing.Size(127, 17)
        Me.LblProgressoEnvio.TabIndex = 6
        Me.LblProgressoEnvio.Text = "Progresso do Envio"
        '
        'Lbl3
        '
        Me.Lbl3.AutoSize = True
        Me.Lbl3.BackColor = System.Drawing.Color.White
        Me.Lbl3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl3.ForeColor = System.Drawing.Color.Silver
        Me.Lbl3.Location = New System.Drawing.Point(505, 21)
        Me.Lbl3.Name = "Lbl3"
        Me.Lbl3.Size = New System.Drawing.Size(15, 17)
        Me.Lbl3.TabIndex = 5
        Me.Lbl3.Text = "3"
        '
        'Lbl2
        '
        Me.Lbl2.AutoSize = True
        Me.Lbl2.BackColor = System.Drawing.Color.White
        Me.Lbl2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl2.ForeColor = System.Drawing.Color.Silver
        Me.Lbl2.Location = New System.Drawing.Point(276, 22)
        Me.Lbl2.Name = "Lbl2"
        Me.Lbl2.Size = New System.Drawing.Size(15, 17)
        Me.Lbl2.TabIndex = 4
        Me.Lbl2.Text = "2"
        '
        'LblSelecionar
        '
        Me.LblSelecionar.AutoSize = True
        Me.LblSelecionar.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSelecionar.ForeColor = System.Drawing.Color.Silver
        Me.LblSelecionar.Location = New System.Drawing.Point(319, 24)
        Me.LblSelecionar.Name = "LblSelecionar"
        Me.LblSelecionar.Size = New System.Drawing.Size(107, 17)
        Me.LblSelecionar.TabIndex = 3
        Me.LblSelecionar.Text = "Selecionar Lojas"
        '
        'LblSelecTaxas
        '
        Me.LblSelecTaxas.AutoSize = True
        Me.LblSelecTaxas.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSelecTaxas.Location = New System.Drawing.Point(81, 24)
        Me.LblSelecTaxas.Name = "LblSelecTaxas"
        Me.LblSelecTaxas.Size = New System.Drawing.Size(120, 17)
        Me.LblSelecTaxas.TabIndex = 2
        Me.LblSelecTaxas.Text = "Selecionar Artigos"
        '
        'Lbl1
        '
        Me.Lbl1.AutoSize = True
        Me.Lbl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Lbl1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl1.ForeColor = System.Drawing.Color.White
        Me.Lbl1.Location = New System.Drawing.Point(39, 23)
        Me.Lbl1.Name = "Lbl1"
        Me.Lbl1.Size = New System.Drawing.Size(15, 17)
        Me.Lbl1.TabIndex = 1
        Me.Lbl1.Text = "1"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.OvalShape2, Me.OS1, Me.OvalShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1156, 67)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'OvalShape2
        '
        Me.OvalShape2.BackColor = System.Drawing.Color.White
        Me.OvalShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2.BorderColor = System.Drawing.Color.Gainsboro
        Me.OvalShape2.Location = New System.Drawing.Point(490, 8)
        Me.OvalShape2.Name = "OvalShape2"
        Me.OvalShape2.Size = New System.Drawing.Size(43, 41)
        '
        'OS1
        '
        Me.OS1.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.OS1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OS1.BorderColor = System.Drawing.Color.Gainsboro
        Me.OS1.Location = New System.Drawing.Point(24, 10)
        Me.OS1.Name = "OS1"
        Me.OS1.Size = New System.Drawing.Size(43, 41)
        '
        'OvalShape1
        '
        Me.OvalShape1.BackColor = System.Drawing.Color.White
        Me.OvalShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape1.BorderColor = System.Drawing.Color.Gainsboro
        Me.OvalShape1.Location = New System.Drawing.Point(261, 10)
        Me.OvalShape1.Name = "OvalShape1"
        Me.OvalShape1.Size = New System.Drawing.Size(43, 41)
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel11.Location = New System.Drawing.Point(22, 518)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1156, 24)
        Me.Panel11.TabIndex = 187
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(233, 132)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(15, 386)
        Me.Panel1.TabIndex = 191
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.White
        Me.Panel16.Controls.Add(Me.PBEditadoImg)
        Me.Panel16.Controls.Add(Me.LblLegenda)
        Me.Panel16.Controls.Add(Me.LblContadorArt)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel16.Location = New System.Drawing.Point(248, 489)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(930, 29)
        Me.Panel16.TabIndex = 193
        '
        'PBEditadoImg
        '
        Me.PBEditadoImg.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBEditadoImg.BackColor = System.Drawing.Color.White
        Me.PBEditadoImg.ErrorImage = Nothing
        Me.PBEditadoImg.Image = CType(resources.GetObject("PBEditadoImg.Image"), System.Drawing.Image)
        Me.PBEditadoImg.Location = New System.Drawing.Point(817, 5)
        Me.PBEditadoImg.Name = "PBEditadoImg"
        Me.PBEditadoImg.Size = New System.Drawing.Size(20, 21)
        Me.PBEditadoImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBEditadoImg.TabIndex = 174
        Me.PBEditadoImg.TabStop = False
        '
        'LblLegenda
        '
        Me.LblLegenda.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblLegenda.AutoSize = True
        Me.LblLegenda.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLegenda.ForeColor = System.Drawing.Color.Silver
        Me.LblLegenda.Location = New System.Drawing.Point(843, 8)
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
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Controls.Add(Me.PBApagarPesqArt)
        Me.Panel6.Controls.Add(Me.TxtProcurarArtigos)
        Me.Panel6.Controls.Add(Me.PictureBox3)
        Me.Panel6.Controls.Add(Me.PBChkPrGrey)
        Me.Panel6.Controls.Add(Me.PBChkPrVer)
        Me.Panel6.Controls.Add(Me.LblPreco)
        Me.Panel6.Controls.Add(Me.LblDetalhes)
        Me.Panel6.Controls.Add(Me.ChkPrecos)
        Me.Panel6.Controls.Add(Me.PBChkDetGrey)
        Me.Panel6.Controls.Add(Me.PBChkDetVer)
        Me.Panel6.Controls.Add(Me.PBEditados)
        Me.Panel6.Controls.Add(Me.PBTodos)
        Me.Panel6.Controls.Add(Me.LblEditados)
        Me.Panel6.Controls.Add(Me.LblTodos)
        Me.Panel6.Controls.Add(Me.ChKDetalhes)
        Me.Panel6.Controls.Add(Me.LBLCDescricao)
        Me.Panel6.Controls.Add(Me.LblCCodigo)
        Me.Panel6.Controls.Add(Me.LblIndicacao)
        Me.Panel6.Controls.Add(Me.LblTexto)
        Me.Panel6.Controls.Add(Me.ShapeContainer3)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel6.Location = New System.Drawing.Point(248, 132)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(930, 94)
        Me.Panel6.TabIndex = 194
        Me.Panel6.Visible = False
        '
        'PBApagarPesqArt
        '
        Me.PBApagarPesqArt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBApagarPesqArt.BackColor = System.Drawing.Color.White
        Me.PBApagarPesqArt.ErrorImage = Nothing
        Me.PBApagarPesqArt.Image = CType(resources.GetObject("PBApagarPesqArt.Image"), System.Drawing.Image)
        Me.PBApagarPesqArt.Location = New System.Drawing.Point(885, 15)
        Me.PBApagarPesqArt.Name = "PBApagarPesqArt"
        Me.PBApagarPesqArt.Size = New System.Drawing.Size(27, 27)
        Me.PBApagarPesqArt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBApagarPesqArt.TabIndex = 183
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
        Me.TxtProcurarArtigos.Location = New System.Drawing.Point(778, 20)
        Me.TxtProcurarArtigos.Name = "TxtProcurarArtigos"
        Me.TxtProcurarArtigos.Size = New System.Drawing.Size(105, 16)
        Me.TxtProcurarArtigos.TabIndex = 182
        Me.TxtProcurarArtigos.Text = "Pesquisar"
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(746, 15)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(30, 27)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox3.TabIndex = 181
        Me.PictureBox3.TabStop = False
        '
        'PBChkPrGrey
        '
        Me.PBChkPrGrey.BackColor = System.Drawing.Color.White
        Me.PBChkPrGrey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBChkPrGrey.ErrorImage = Nothing
        Me.PBChkPrGrey.Image = CType(resources.GetObject("PBChkPrGrey.Image"), System.Drawing.Image)
        Me.PBChkPrGrey.Location = New System.Drawing.Point(565, 66)
        Me.PBChkPrGrey.Name = "PBChkPrGrey"
        Me.PBChkPrGrey.Size = New System.Drawing.Size(20, 20)
        Me.PBChkPrGrey.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBChkPrGrey.TabIndex = 178
        Me.PBChkPrGrey.TabStop = False
        '
        'PBChkPrVer
        '
        Me.PBChkPrVer.BackColor = System.Drawing.Color.White
        Me.PBChkPrVer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBChkPrVer.ErrorImage = Nothing
        Me.PBChkPrVer.Image = CType(resources.GetObject("PBChkPrVer.Image"), System.Drawing.Image)
        Me.PBChkPrVer.Location = New System.Drawing.Point(565, 66)
        Me.PBChkPrVer.Name = "PBChkPrVer"
        Me.PBChkPrVer.Size = New System.Drawing.Size(20, 20)
        Me.PBChkPrVer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBChkPrVer.TabIndex = 177
        Me.PBChkPrVer.TabStop = False
        Me.PBChkPrVer.Visible = False
        '
        'LblPreco
        '
        Me.LblPreco.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPreco.Location = New System.Drawing.Point(520, 67)
        Me.LblPreco.Name = "LblPreco"
        Me.LblPreco.Size = New System.Drawing.Size(50, 19)
        Me.LblPreco.TabIndex = 180
        Me.LblPreco.Text = "Preço"
        Me.LblPreco.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblDetalhes
        '
        Me.LblDetalhes.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDetalhes.Location = New System.Drawing.Point(400, 67)
        Me.LblDetalhes.Name = "LblDetalhes"
        Me.LblDetalhes.Size = New System.Drawing.Size(54, 19)
        Me.LblDetalhes.TabIndex = 179
        Me.LblDetalhes.Text = "Detalhes"
        Me.LblDetalhes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ChkPrecos
        '
        Me.ChkPrecos.AutoSize = True
        Me.ChkPrecos.Location = New System.Drawing.Point(287, 31)
        Me.ChkPrecos.Name = "ChkPrecos"
        Me.ChkPrecos.Size = New System.Drawing.Size(15, 14)
        Me.ChkPrecos.TabIndex = 176
        Me.ChkPrecos.UseVisualStyleBackColor = True
        Me.ChkPrecos.Visible = False
        '
        'PBChkDetGrey
        '
        Me.PBChkDetGrey.BackColor = System.Drawing.Color.White
        Me.PBChkDetGrey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBChkDetGrey.ErrorImage = Nothing
        Me.PBChkDetGrey.Image = CType(resources.GetObject("PBChkDetGrey.Image"), System.Drawing.Image)
        Me.PBChkDetGrey.Location = New System.Drawing.Point(457, 67)
        Me.PBChkDetGrey.Name = "PBChkDetGrey"
        Me.PBChkDetGrey.Size = New System.Drawing.Size(20, 20)
        Me.PBChkDetGrey.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBChkDetGrey.TabIndex = 175
        Me.PBChkDetGrey.TabStop = False
        '
        'PBChkDetVer
        '
        Me.PBChkDetVer.BackColor = System.Drawing.Color.White
        Me.PBChkDetVer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBChkDetVer.ErrorImage = Nothing
        Me.PBChkDetVer.Image = CType(resources.GetObject("PBChkDetVer.Image"), System.Drawing.Image)
        Me.PBChkDetVer.Location = New System.Drawing.Point(457, 67)
        Me.PBChkDetVer.Name = "PBChkDetVer"
        Me.PBChkDetVer.Size = New System.Drawing.Size(20, 20)
        Me.PBChkDetVer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBChkDetVer.TabIndex = 174
        Me.PBChkDetVer.TabStop = False
        Me.PBChkDetVer.Visible = False
        '
        'PBEditados
        '
        Me.PBEditados.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBEditados.BackColor = System.Drawing.Color.White
        Me.PBEditados.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBEditados.ErrorImage = Nothing
        Me.PBEditados.Image = CType(resources.GetObject("PBEditados.Image"), System.Drawing.Image)
        Me.PBEditados.Location = New System.Drawing.Point(759, 67)
        Me.PBEditados.Name = "PBEditados"
        Me.PBEditados.Size = New System.Drawing.Size(20, 20)
        Me.PBEditados.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBEditados.TabIndex = 173
        Me.PBEditados.TabStop = False
        Me.PBEditados.Visible = False
        '
        'PBTodos
        '
        Me.PBTodos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBTodos.BackColor = System.Drawing.Color.White
        Me.PBTodos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBTodos.ErrorImage = Nothing
        Me.PBTodos.Image = CType(resources.GetObject("PBTodos.Image"), System.Drawing.Image)
        Me.PBTodos.Location = New System.Drawing.Point(759, 67)
        Me.PBTodos.Name = "PBTodos"
        Me.PBTodos.Size = New System.Drawing.Size(20, 20)
        Me.PBTodos.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBTodos.TabIndex = 172
        Me.PBTodos.TabStop = False
        '
        'LblEditados
        '
        Me.LblEditados.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblEditados.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblEditados.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LblEditados.ForeColor = System.Drawing.Color.Silver
        Me.LblEditados.Location = New System.Drawing.Point(782, 67)
        Me.LblEditados.Name = "LblEditados"
        Me.LblEditados.Size = New System.Drawing.Size(142, 19)
        Me.LblEditados.TabIndex = 105
        Me.LblEditados.Text = "Editados/Selecionados"
        Me.LblEditados.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTodos
        '
        Me.LblTodos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblTodos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblTodos.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTodos.Location = New System.Drawing.Point(703, 67)
        Me.LblTodos.Name = "LblTodos"
        Me.LblTodos.Size = New System.Drawing.Size(53, 19)
        Me.LblTodos.TabIndex = 104
        Me.LblTodos.Text = "Todos"
        Me.LblTodos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ChKDetalhes
        '
        Me.ChKDetalhes.AutoSize = True
        Me.ChKDetalhes.Location = New System.Drawing.Point(261, 31)
        Me.ChKDetalhes.Name = "ChKDetalhes"
        Me.ChKDetalhes.Size = New System.Drawing.Size(15, 14)
        Me.ChKDetalhes.TabIndex = 103
        Me.ChKDetalhes.UseVisualStyleBackColor = True
        Me.ChKDetalhes.Visible = False
        '
        'LBLCDescricao
        '
        Me.LBLCDescricao.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLCDescricao.Location = New System.Drawing.Point(93, 67)
        Me.LBLCDescricao.Name = "LBLCDescricao"
        Me.LBLCDescricao.Size = New System.Drawing.Size(190, 19)
        Me.LBLCDescricao.TabIndex = 102
        Me.LBLCDescricao.Text = "Descrição"
        Me.LBLCDescricao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCCodigo
        '
        Me.LblCCodigo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCCodigo.Location = New System.Drawing.Point(23, 67)
        Me.LblCCodigo.Name = "LblCCodigo"
        Me.LblCCodigo.Size = New System.Drawing.Size(65, 19)
        Me.LblCCodigo.TabIndex = 101
        Me.LblCCodigo.Text = "Código"
        Me.LblCCodigo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblIndicacao
        '
        Me.LblIndicacao.AutoSize = True
        Me.LblIndicacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIndicacao.Location = New System.Drawing.Point(8, 30)
        Me.LblIndicacao.Name = "LblIndicacao"
        Me.LblIndicacao.Size = New System.Drawing.Size(172, 15)
        Me.LblIndicacao.TabIndex = 4
        Me.LblIndicacao.Text = "Selecione os artigos para enviar"
        '
        'LblTexto
        '
        Me.LblTexto.AutoSize = True
        Me.LblTexto.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTexto.Location = New System.Drawing.Point(8, 9)
        Me.LblTexto.Name = "LblTexto"
        Me.LblTexto.Size = New System.Drawing.Size(119, 20)
        Me.LblTexto.TabIndex = 3
        Me.LblTexto.Text = "Lista de Artigos"
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer3.Size = New System.Drawing.Size(930, 94)
        Me.ShapeContainer3.TabIndex = 100
        Me.ShapeContainer3.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RectangleShape1.BackColor = System.Drawing.Color.White
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape1.CornerRadius = 5
        Me.RectangleShape1.Location = New System.Drawing.Point(743, 12)
        Me.RectangleShape1.Name = "RectangleShape7"
        Me.RectangleShape1.Size = New System.Drawing.Size(172, 32)
        '
        'RectangleShape7
        '
        Me.RectangleShape7.BackColor = System.Drawing.Color.White
        Me.RectangleShape7.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape7.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape7.CornerRadius = 5
        Me.RectangleShape7.Location = New System.Drawing.Point(74, 7)
        Me.RectangleShape7.Name = "RectangleShape7"
        Me.RectangleShape7.Size = New System.Drawing.Size(133, 32)
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.PBApagarPesquisa)
        Me.Panel4.Controls.Add(Me.Panel7)
        Me.Panel4.Controls.Add(Me.PictureBox2)
        Me.Panel4.Controls.Add(Me.TxtProcurarFamilias)
        Me.Panel4.Controls.Add(Me.LblSelectF)
        Me.Panel4.Controls.Add(Me.LblFamilias)
        Me.Panel4.Controls.Add(Me.ShapeContainer2)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(211, 87)
        Me.Panel4.TabIndex = 161
        Me.Panel4.Visible = False
        '
        'PBApagarPesquisa
        '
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
        Me.Panel7.Controls.Add(Me.PBChkVerF)
        Me.Panel7.Controls.Add(Me.ChkTodas)
        Me.Panel7.Controls.Add(Me.LblDescFamilia)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel7.Location = New System.Drawing.Point(0, 59)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(211, 28)
        Me.Panel7.TabIndex = 162
        '
        'PBChkVerF
        '
        Me.PBChkVerF.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PBChkVerF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBChkVerF.ErrorImage = Nothing
        Me.PBChkVerF.Image = My.Resources.Resources.check_10x10_White
        Me.PBChkVerF.Location = New System.Drawing.Point(190, 7)
        Me.PBChkVerF.Name = "PBChkVerF"
        Me.PBChkVerF.Size = New System.Drawing.Size(13, 13)
        Me.PBChkVerF.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBChkVerF.TabIndex = 180
        Me.PBChkVerF.TabStop = False
        Me.PBChkVerF.Visible = False
        '
        'ChkTodas
        '
        Me.ChkTodas.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkTodas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChkTodas.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkTodas.Location = New System.Drawing.Point(110, 6)
        Me.ChkTodas.Name = "ChkTodas"
        Me.ChkTodas.Size = New System.Drawing.Size(94, 16)
        Me.ChkTodas.TabIndex = 170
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
        Me.LblDescFamilia.Size = New System.Drawing.Size(117, 19)
        Me.LblDescFamilia.TabIndex = 7
        Me.LblDescFamilia.Text = "Descrição"
        Me.LblDescFamilia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox2
        '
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
        Me.TxtProcurarFamilias.BackColor = System.Drawing.Color.White
        Me.TxtProcurarFamilias.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtProcurarFamilias.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtProcurarFamilias.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtProcurarFamilias.Location = New System.Drawing.Point(110, 15)
        Me.TxtProcurarFamilias.Name = "TxtProcurarFamilias"
        Me.TxtProcurarFamilias.Size = New System.Drawing.Size(66, 16)
        Me.TxtProcurarFamilias.TabIndex = 165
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
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.White
        Me.Panel15.Controls.Add(Me.LblContadorFam)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel15.Location = New System.Drawing.Point(0, 357)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(211, 29)
        Me.Panel15.TabIndex = 172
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
        'PnlFamilias
        '
        Me.PnlFamilias.BackColor = System.Drawing.Color.White
        Me.PnlFamilias.Controls.Add(Me.DGVFamilias)
        Me.PnlFamilias.Controls.Add(Me.Panel15)
        Me.PnlFamilias.Controls.Add(Me.Panel4)
        Me.PnlFamilias.Dock = System.Windows.Forms.DockStyle.Left
        Me.PnlFamilias.Location = New System.Drawing.Point(22, 132)
        Me.PnlFamilias.Name = "PnlFamilias"
        Me.PnlFamilias.Size = New System.Drawing.Size(211, 386)
        Me.PnlFamilias.TabIndex = 188
        Me.PnlFamilias.Visible = False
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
        Me.DGVFamilias.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NomeFamilia, Me.CodFamilia, Me.Column4})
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
        Me.DGVFamilias.Size = New System.Drawing.Size(211, 270)
        Me.DGVFamilias.TabIndex = 173
        '
        'NomeFamilia
        '
        Me.NomeFamilia.DataPropertyName = "NomeFamilia"
        Me.NomeFamilia.HeaderText = "NomeFamilia"
        Me.NomeFamilia.Name = "NomeFamilia"
        Me.NomeFamilia.Width = 170
        '
        'CodFamilia
        '
        Me.CodFamilia.DataPropertyName = "CodFamilia"
        Me.CodFamilia.HeaderText = "CodFamilia"
        Me.CodFamilia.Name = "CodFamilia"
        Me.CodFamilia.Visible = False
        '
        'Column4
        '
        Me.Column4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column4.HeaderText = "Column4"
        Me.Column4.Name = "Column4"
        '
        'PnlArtigos
        '
        Me.PnlArtigos.BackColor = System.Drawing.Color.White
        Me.PnlArtigos.Controls.Add(Me.DGVArtigos)
        Me.PnlArtigos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlArtigos.Location = New System.Drawing.Point(248, 226)
        Me.PnlArtigos.Name = "PnlArtigos"
        Me.PnlArtigos.Size = New System.Drawing.Size(930, 263)
        Me.PnlArtigos.TabIndex = 197
        Me.PnlArtigos.Visible = False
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
        Me.DGVArtigos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column3, Me.Codigo, Me.Designacao, Me.Enviar, Me.SelectedDet, Me.Column1, Me.Flg_Preco, Me.SelectedPr, Me.Column2})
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
        Me.DGVArtigos.Location = New System.Drawing.Point(0, 0)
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
        Me.DGVArtigos.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle10.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.DGVArtigos.RowsDefaultCellStyle = DataGridViewCellStyle10
        Me.DGVArtigos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVArtigos.Size = New System.Drawing.Size(930, 263)
        Me.DGVArtigos.TabIndex = 196
        '
        'Column3
        '
        Me.Column3.HeaderText = "Column3"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 5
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
        Me.Designacao.Width = 350
        '
        'Enviar
        '
        Me.Enviar.DataPropertyName = "Enviar"
        Me.Enviar.HeaderText = "Detalhes"
        Me.Enviar.Image = CType(resources.GetObject("Enviar.Image"), System.Drawing.Image)
        Me.Enviar.Name = "Enviar"
        Me.Enviar.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Enviar.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Enviar.Width = 20
        '
        'SelectedDet
        '
        Me.SelectedDet.DataPropertyName = "SelectedDet"
        Me.SelectedDet.HeaderText = "Detalhes"
        Me.SelectedDet.Name = "SelectedDet"
        Me.SelectedDet.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SelectedDet.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.SelectedDet.Width = 40
        '
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 50
        '
        'Flg_Preco
        '
        Me.Flg_Preco.DataPropertyName = "Flg_Preco"
        Me.Flg_Preco.HeaderText = "Preço"
        Me.Flg_Preco.Image = CType(resources.GetObject("Flg_Preco.Image"), System.Drawing.Image)
        Me.Flg_Preco.Name = "Flg_Preco"
        Me.Flg_Preco.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Flg_Preco.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Flg_Preco.Width = 20
        '
        'SelectedPr
        '
        Me.SelectedPr.DataPropertyName = "SelectedPr"
        Me.SelectedPr.HeaderText = "Precos"
        Me.SelectedPr.Name = "SelectedPr"
        Me.SelectedPr.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SelectedPr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.SelectedPr.Width = 40
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(169, 15)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(69, 30)
        Me.Button1.TabIndex = 182
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'FrmEnviarArtigos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1200, 600)
        Me.Controls.Add(Me.PnlArtigos)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PnlFamilias)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PnlSelecao)
        Me.Controls.Add(Me.PnlSuperiorBlack)
        Me.Controls.Add(Me.PnlSuperior)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmEnviarArtigos"
        Me.Text = "FrmEnviarArtigos"
        Me.PnlSuperiorBlack.ResumeLayout(False)
        Me.PnlSuperiorBlack.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEnviar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlSuperior.ResumeLayout(False)
        Me.PnlSelecao.ResumeLayout(False)
        Me.PnlSelecao.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        CType(Me.PBEditadoImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.PBApagarPesqArt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBChkPrGrey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBChkPrVer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBChkDetGrey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBChkDetVer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEditados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBTodos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PBApagarPesquisa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        CType(Me.PBChkVerF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.PnlFamilias.ResumeLayout(False)
        CType(Me.DGVFamilias, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlArtigos.ResumeLayout(False)
        CType(Me.DGVArtigos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
