<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmReceberArtigos2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PnlSuperiorBlack = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LblConcluir = New System.Windows.Forms.Label()
        Me.PBEnviar = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSEnviarVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlSuperior = New System.Windows.Forms.Panel()
        Me.LblNome = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PnlSelecao = New System.Windows.Forms.Panel()
        Me.LblProgressoEnvio = New System.Windows.Forms.Label()
        Me.Lbl3 = New System.Windows.Forms.Label()
        Me.Lbl2 = New System.Windows.Forms.Label()
        Me.LblSelecionar = New System.Windows.Forms.Label()
        Me.LblSelecTaxas = New System.Windows.Forms.Label()
        Me.Lbl1 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.OS3 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OS1 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OS2 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PnlControlo = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.PBNEnviados = New System.Windows.Forms.PictureBox()
        Me.PBEnviados = New System.Windows.Forms.PictureBox()
        Me.TxtNEnviados = New System.Windows.Forms.TextBox()
        Me.TxtEnviados = New System.Windows.Forms.TextBox()
        Me.LblNaoEnviados = New System.Windows.Forms.Label()
        Me.LblEnviados = New System.Windows.Forms.Label()
        Me.LblTotal = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.ProgressBarLoja1 = New System.Windows.Forms.ProgressBar()
        Me.PnlLoja1 = New System.Windows.Forms.Panel()
        Me.LblDadosEnviados = New System.Windows.Forms.Label()
        Me.Lbl100 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LblCLoja = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.TxtLoja1NAOOK = New System.Windows.Forms.TextBox()
        Me.TxtLoja1OK = New System.Windows.Forms.TextBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.CircularLoja1 = New CYRELIN.Circular()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LblTexto = New System.Windows.Forms.Label()
        Me.LblAEnviarDados = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.TimerLojas = New System.Windows.Forms.Timer(Me.components)
        Me.PnlSuperiorBlack.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEnviar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlSuperior.SuspendLayout()
        Me.PnlSelecao.SuspendLayout()
        Me.PnlControlo.SuspendLayout()
        CType(Me.PBNEnviados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEnviados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.PnlLoja1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PnlSuperiorBlack
        '
        Me.PnlSuperiorBlack.BackColor = System.Drawing.Color.White
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox2)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblConcluir)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBEnviar)
        Me.PnlSuperiorBlack.Controls.Add(Me.ShapeContainer5)
        Me.PnlSuperiorBlack.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlSuperiorBlack.Location = New System.Drawing.Point(22, 542)
        Me.PnlSuperiorBlack.Name = "PnlSuperiorBlack"
        Me.PnlSuperiorBlack.Size = New System.Drawing.Size(1156, 58)
        Me.PnlSuperiorBlack.TabIndex = 184
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.ErrorImage = Nothing
        Me.PictureBox2.Image = My.Resources.Resources.check_16x16_Red
        Me.PictureBox2.Location = New System.Drawing.Point(1047, 19)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 173
        Me.PictureBox2.TabStop = False
        '
        'LblConcluir
        '
        Me.LblConcluir.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblConcluir.BackColor = System.Drawing.Color.White
        Me.LblConcluir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblConcluir.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblConcluir.ForeColor = System.Drawing.Color.Black
        Me.LblConcluir.Location = New System.Drawing.Point(1064, 18)
        Me.LblConcluir.Name = "LblConcluir"
        Me.LblConcluir.Size = New System.Drawing.Size(71, 20)
        Me.LblConcluir.TabIndex = 168
        Me.LblConcluir.Text = "CONCLUIR"
        Me.LblConcluir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PBEnviar
        '
        Me.PBEnviar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBEnviar.BackColor = System.Drawing.Color.White
        Me.PBEnviar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PBEnviar.Location = New System.Drawing.Point(1026, 8)
        Me.PBEnviar.Name = "PBEnviar"
        Me.PBEnviar.Size = New System.Drawing.Size(118, 44)
        Me.PBEnviar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEnviar.TabIndex = 166
        Me.PBEnviar.TabStop = False
        '
        'ShapeContainer5
        '
        Me.ShapeContainer5.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer5.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSEnviarVer})
        Me.ShapeContainer5.Size = New System.Drawing.Size(1156, 58)
        Me.ShapeContainer5.TabIndex = 172
        Me.ShapeContainer5.TabStop = False
        '
        'RSEnviarVer
        '
        Me.RSEnviarVer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSEnviarVer.BorderColor = System.Drawing.Color.White
        Me.RSEnviarVer.CornerRadius = 3
        Me.RSEnviarVer.Location = New System.Drawing.Point(1032, 13)
        Me.RSEnviarVer.Name = "RSEnviarVer"
        Me.RSEnviarVer.Size = New System.Drawing.Size(105, 32)
        Me.RSEnviarVer.Visible = False
        '
        'PnlSuperior
        '
        Me.PnlSuperior.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.PnlSuperior.Controls.Add(Me.LblNome)
        Me.PnlSuperior.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperior.Location = New System.Drawing.Point(22, 0)
        Me.PnlSuperior.Name = "PnlSuperior"
        Me.PnlSuperior.Size = New System.Drawing.Size(1156, 41)
        Me.PnlSuperior.TabIndex = 183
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
        Me.LblNome.Text = "RECEBER ARTIGOS"
        Me.LblNome.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.Location = New System.Drawing.Point(1178, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(22, 600)
        Me.Panel5.TabIndex = 182
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(22, 600)
        Me.Panel3.TabIndex = 181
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
        Me.PnlSelecao.TabIndex = 185
        '
        'LblProgressoEnvio
        '
        Me.LblProgressoEnvio.AutoSize = True
        Me.LblProgressoEnvio.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblProgressoEnvio.ForeColor = System.Drawing.Color.Black
        Me.LblProgressoEnvio.Location = New System.Drawing.Point(545, 23)
        Me.LblProgressoEnvio.Name = "LblProgressoEnvio"
        Me.LblProgressoEnvio.Size = New System.Drawing.Size(127, 17)
        Me.LblProgressoEnvio.TabIndex = 6
        Me.LblProgressoEnvio.Text = "Progresso do Envio"
        '
        'Lbl3
        '
        Me.Lbl3.AutoSize = True
        Me.Lbl3.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Lbl3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl3.ForeColor = System.Drawing.Color.White
        Me.Lbl3.Location = New System.Drawing.Point(505, 21)
        Me.Lbl3.Name = "Lbl3"
        Me.Lbl3.Size = New System.Drawing.Size(15, 17)
        Me.Lbl3.TabIndex = 5
        Me.Lbl3.Text = "3"
        '
        'Lbl2
        '
        Me.Lbl2.AutoSize = True
        Me.Lbl2.BackColor = System.Drawing.Color.Silver
        Me.Lbl2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl2.ForeColor = System.Drawing.Color.White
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
        Me.LblSelecionar.Text = "Receber Artigos"
        '
        'LblSelecTaxas
        '
        Me.LblSelecTaxas.AutoSize = True
        Me.LblSelecTaxas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblSelecTaxas.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSelecTaxas.ForeColor = System.Drawing.Color.Silver
        Me.LblSelecTaxas.Location = New System.Drawing.Point(81, 24)
        Me.LblSelecTaxas.Name = "LblSelecTaxas"
        Me.LblSelecTaxas.Size = New System.Drawing.Size(126, 17)
        Me.LblSelecTaxas.TabIndex = 2
        Me.LblSelecTaxas.Text = "Selecionar Lojas"
        '
        'Lbl1
        '
        Me.Lbl1.AutoSize = True
        Me.Lbl1.BackColor = System.Drawing.Color.Silver
        Me.Lbl1.Cursor = System.Windows.Forms.Cursors.Hand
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
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.OS3, Me.OS1, Me.OS2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1156, 67)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'OS3
        '
        Me.OS3.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.OS3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OS3.BorderColor = System.Drawing.Color.Gainsboro
        Me.OS3.Location = New System.Drawing.Point(490, 8)
        Me.OS3.Name = "OS3"
        Me.OS3.Size = New System.Drawing.Size(43, 41)
        '
        'OS1
        '
        Me.OS1.BackColor = System.Drawing.Color.Silver
        Me.OS1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OS1.BorderColor = System.Drawing.Color.Gainsboro
        Me.OS1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OS1.Location = New System.Drawing.Point(24, 10)
        Me.OS1.Name = "OS1"
        Me.OS1.Size = New System.Drawing.Size(43, 41)
        '
        'OS2
        '
        Me.OS2.BackColor = System.Drawing.Color.Silver
        Me.OS2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OS2.BorderColor = System.Drawing.Color.Gainsboro
        Me.OS2.Location = New System.Drawing.Point(261, 10)
        Me.OS2.Name = "OS2"
        Me.OS2.Size = New System.Drawing.Size(43, 41)
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(953, 108)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(12, 434)
        Me.Panel4.TabIndex = 188
        '
        'PnlControlo
        '
        Me.PnlControlo.BackColor = System.Drawing.Color.White
        Me.PnlControlo.Controls.Add(Me.Panel9)
        Me.PnlControlo.Controls.Add(Me.Panel7)
        Me.PnlControlo.Controls.Add(Me.PBNEnviados)
        Me.PnlControlo.Controls.Add(Me.PBEnviados)
        Me.PnlControlo.Controls.Add(Me.TxtNEnviados)
        Me.PnlControlo.Controls.Add(Me.TxtEnviados)
        Me.PnlControlo.Controls.Add(Me.LblNaoEnviados)
        Me.PnlControlo.Controls.Add(Me.LblEnviados)
        Me.PnlControlo.Controls.Add(Me.LblTotal)
        Me.PnlControlo.Dock = System.Windows.Forms.DockStyle.Right
        Me.PnlControlo.Location = New System.Drawing.Point(965, 108)
        Me.PnlControlo.Name = "PnlControlo"
        Me.PnlControlo.Size = New System.Drawing.Size(213, 434)
        Me.PnlControlo.TabIndex = 187
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel9.Location = New System.Drawing.Point(0, 423)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(213, 11)
        Me.Panel9.TabIndex = 192
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(213, 24)
        Me.Panel7.TabIndex = 190
        '
        'PBNEnviados
        '
        Me.PBNEnviados.BackColor = System.Drawing.Color.White
        Me.PBNEnviados.ErrorImage = Nothing
        Me.PBNEnviados.Image = My.Resources.Resources.cancelar_16x16
        Me.PBNEnviados.Location = New System.Drawing.Point(48, 223)
        Me.PBNEnviados.Name = "PBNEnviados"
        Me.PBNEnviados.Size = New System.Drawing.Size(20, 20)
        Me.PBNEnviados.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBNEnviados.TabIndex = 177
        Me.PBNEnviados.TabStop = False
        '
        'PBEnviados
        '
        Me.PBEnviados.BackColor = System.Drawing.Color.White
        Me.PBEnviados.ErrorImage = Nothing
        Me.PBEnviados.Image = My.Resources.Resources.check_16x16_Verde
        Me.PBEnviados.Location = New System.Drawing.Point(48, 81)
        Me.PBEnviados.Name = "PBEnviados"
        Me.PBEnviados.Size = New System.Drawing.Size(20, 20)
        Me.PBEnviados.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBEnviados.TabIndex = 176
        Me.PBEnviados.TabStop = False
        '
        'TxtNEnviados
        '
        Me.TxtNEnviados.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.TxtNEnviados.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtNEnviados.Enabled = False
        Me.TxtNEnviados.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNEnviados.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtNEnviados.Location = New System.Drawing.Point(48, 259)
        Me.TxtNEnviados.MaxLength = 5
        Me.TxtNEnviados.Name = "TxtNEnviados"
        Me.TxtNEnviados.Size = New System.Drawing.Size(130, 32)
        Me.TxtNEnviados.TabIndex = 104
        Me.TxtNEnviados.Text = "0"
        Me.TxtNEnviados.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtEnviados
        '
        Me.TxtEnviados.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.TxtEnviados.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtEnviados.Enabled = False
        Me.TxtEnviados.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEnviados.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtEnviados.Location = New System.Drawing.Point(48, 116)
        Me.TxtEnviados.MaxLength = 5
        Me.TxtEnviados.Name = "TxtEnviados"
        Me.TxtEnviados.Size = New System.Drawing.Size(130, 32)
        Me.TxtEnviados.TabIndex = 103
        Me.TxtEnviados.Text = "0"
        Me.TxtEnviados.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblNaoEnviados
        '
        Me.LblNaoEnviados.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNaoEnviados.ForeColor = System.Drawing.Color.Black
        Me.LblNaoEnviados.Location = New System.Drawing.Point(69, 226)
        Me.LblNaoEnviados.Name = "LblNaoEnviados"
        Me.LblNaoEnviados.Size = New System.Drawing.Size(92, 17)
        Me.LblNaoEnviados.TabIndex = 6
        Me.LblNaoEnviados.Text = "Não Recebidos"
        '
        'LblEnviados
        '
        Me.LblEnviados.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEnviados.ForeColor = System.Drawing.Color.Black
        Me.LblEnviados.Location = New System.Drawing.Point(69, 84)
        Me.LblEnviados.Name = "LblEnviados"
        Me.LblEnviados.Size = New System.Drawing.Size(92, 17)
        Me.LblEnviados.TabIndex = 5
        Me.LblEnviados.Text = "Recebidos"
        '
        'LblTotal
        '
        Me.LblTotal.AutoSize = True
        Me.LblTotal.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTotal.Location = New System.Drawing.Point(6, 29)
        Me.LblTotal.Name = "LblTotal"
        Me.LblTotal.Size = New System.Drawing.Size(55, 25)
        Me.LblTotal.TabIndex = 4
        Me.LblTotal.Text = "Total"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.Panel8)
        Me.Panel2.Controls.Add(Me.ProgressBarLoja1)
        Me.Panel2.Controls.Add(Me.PnlLoja1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(22, 200)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(931, 342)
        Me.Panel2.TabIndex = 194
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel8.Location = New System.Drawing.Point(0, 331)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(931, 11)
        Me.Panel8.TabIndex = 192
        '
        'ProgressBarLoja1
        '
        Me.ProgressBarLoja1.Location = New System.Drawing.Point(16, 157)
        Me.ProgressBarLoja1.Name = "ProgressBarLoja1"
        Me.ProgressBarLoja1.Size = New System.Drawing.Size(270, 23)
        Me.ProgressBarLoja1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBarLoja1.TabIndex = 18
        Me.ProgressBarLoja1.Visible = False
        '
        'PnlLoja1
        '
        Me.PnlLoja1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PnlLoja1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PnlLoja1.Controls.Add(Me.LblDadosEnviados)
        Me.PnlLoja1.Controls.Add(Me.Lbl100)
        Me.PnlLoja1.Controls.Add(Me.PictureBox1)
        Me.PnlLoja1.Controls.Add(Me.LblCLoja)
        Me.PnlLoja1.Controls.Add(Me.PictureBox4)
        Me.PnlLoja1.Controls.Add(Me.TxtLoja1NAOOK)
        Me.PnlLoja1.Controls.Add(Me.TxtLoja1OK)
        Me.PnlLoja1.Controls.Add(Me.PictureBox3)
        Me.PnlLoja1.Controls.Add(Me.CircularLoja1)
        Me.PnlLoja1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PnlLoja1.Location = New System.Drawing.Point(16, 6)
        Me.PnlLoja1.Name = "PnlLoja1"
        Me.PnlLoja1.Size = New System.Drawing.Size(270, 145)
        Me.PnlLoja1.TabIndex = 17
        '
        'LblDadosEnviados
        '
        Me.LblDadosEnviados.BackColor = System.Drawing.Color.White
        Me.LblDadosEnviados.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDadosEnviados.ForeColor = System.Drawing.Color.Black
        Me.LblDadosEnviados.Location = New System.Drawing.Point(134, 43)
        Me.LblDadosEnviados.Name = "LblDadosEnviados"
        Me.LblDadosEnviados.Size = New System.Drawing.Size(128, 15)
        Me.LblDadosEnviados.TabIndex = 201
        Me.LblDadosEnviados.Text = "Dados Recebidos"
        '
        'Lbl100
        '
        Me.Lbl100.BackColor = System.Drawing.Color.Transparent
        Me.Lbl100.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl100.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl100.Location = New System.Drawing.Point(26, 73)
        Me.Lbl100.Name = "Lbl100"
        Me.Lbl100.Size = New System.Drawing.Size(55, 21)
        Me.Lbl100.TabIndex = 19
        Me.Lbl100.Text = "100 %"
        Me.Lbl100.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.ErrorImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(20, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 183
        Me.PictureBox1.TabStop = False
        '
        'LblCLoja
        '
        Me.LblCLoja.BackColor = System.Drawing.Color.White
        Me.LblCLoja.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCLoja.Location = New System.Drawing.Point(51, 17)
        Me.LblCLoja.Name = "LblCLoja"
        Me.LblCLoja.Size = New System.Drawing.Size(205, 19)
        Me.LblCLoja.TabIndex = 182
        Me.LblCLoja.Text = "LOJA 01"
        Me.LblCLoja.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.ErrorImage = Nothing
        Me.PictureBox4.Image = My.Resources.Resources.cancelar_16x16
        Me.PictureBox4.Location = New System.Drawing.Point(135, 88)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox4.TabIndex = 181
        Me.PictureBox4.TabStop = False
        '
        'TxtLoja1NAOOK
        '
        Me.TxtLoja1NAOOK.BackColor = System.Drawing.Color.White
        Me.TxtLoja1NAOOK.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtLoja1NAOOK.Enabled = False
        Me.TxtLoja1NAOOK.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtLoja1NAOOK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtLoja1NAOOK.Location = New System.Drawing.Point(161, 88)
        Me.TxtLoja1NAOOK.MaxLength = 5
        Me.TxtLoja1NAOOK.Name = "TxtLoja1NAOOK"
        Me.TxtLoja1NAOOK.Size = New System.Drawing.Size(95, 22)
        Me.TxtLoja1NAOOK.TabIndex = 180
        Me.TxtLoja1NAOOK.Text = "0"
        '
        'TxtLoja1OK
        '
        Me.TxtLoja1OK.BackColor = System.Drawing.Color.White
        Me.TxtLoja1OK.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtLoja1OK.Enabled = False
        Me.TxtLoja1OK.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtLoja1OK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtLoja1OK.Location = New System.Drawing.Point(161, 60)
        Me.TxtLoja1OK.MaxLength = 5
        Me.TxtLoja1OK.Name = "TxtLoja1OK"
        Me.TxtLoja1OK.Size = New System.Drawing.Size(95, 22)
        Me.TxtLoja1OK.TabIndex = 178
        Me.TxtLoja1OK.Text = "0"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.ErrorImage = Nothing
        Me.PictureBox3.Image = My.Resources.Resources.check_16x16_Verde
        Me.PictureBox3.Location = New System.Drawing.Point(135, 60)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox3.TabIndex = 177
        Me.PictureBox3.TabStop = False
        '
        'CircularLoja1
        '
        Me.CircularLoja1.BackColor = System.Drawing.Color.White
        Me.CircularLoja1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CircularLoja1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CircularLoja1.Location = New System.Drawing.Point(13, 44)
        Me.CircularLoja1.Margin = New System.Windows.Forms.Padding(7)
        Me.CircularLoja1.Name = "CircularLoja1"
        Me.CircularLoja1.RR = 0
        Me.CircularLoja1.Size = New System.Drawing.Size(88, 89)
        Me.CircularLoja1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.LblTexto)
        Me.Panel1.Controls.Add(Me.LblAEnviarDados)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(22, 132)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(931, 68)
        Me.Panel1.TabIndex = 193
        '
        'LblTexto
        '
        Me.LblTexto.AutoSize = True
        Me.LblTexto.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTexto.Location = New System.Drawing.Point(20, 9)
        Me.LblTexto.Name = "LblTexto"
        Me.LblTexto.Size = New System.Drawing.Size(143, 20)
        Me.LblTexto.TabIndex = 3
        Me.LblTexto.Text = "Progresso da Receção"
        '
        'LblAEnviarDados
        '
        Me.LblAEnviarDados.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAEnviarDados.ForeColor = System.Drawing.Color.Silver
        Me.LblAEnviarDados.Location = New System.Drawing.Point(21, 29)
        Me.LblAEnviarDados.Name = "LblAEnviarDados"
        Me.LblAEnviarDados.Size = New System.Drawing.Size(138, 20)
        Me.LblAEnviarDados.TabIndex = 200
        Me.LblAEnviarDados.Text = "A receber dados..."
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(22, 108)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(931, 24)
        Me.Panel6.TabIndex = 192
        '
        'TimerLojas
        '
        '
        'FrmReceberArtigos2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1200, 600)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.PnlControlo)
        Me.Controls.Add(Me.PnlSelecao)
        Me.Controls.Add(Me.PnlSuperiorBlack)
        Me.Controls.Add(Me.PnlSuperior)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmReceberArtigos2"
        Me.Text = "FrmReceberArtigos2"
        Me.PnlSuperiorBlack.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEnviar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlSuperior.ResumeLayout(False)
        Me.PnlSelecao.ResumeLayout(False)
        Me.PnlSelecao.PerformLayout()
        Me.PnlControlo.ResumeLayout(False)
        Me.PnlControlo.PerformLayout()
        CType(Me.PBNEnviados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEnviados, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.PnlLoja1.ResumeLayout(False)
        Me.PnlLoja1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents PnlSuperiorBlack As Panel
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents LblConcluir As Label
    Friend WithEvents PBEnviar As PictureBox
    Friend WithEvents ShapeContainer5 As PowerPacks.ShapeContainer
    Friend WithEvents RSEnviarVer As PowerPacks.RectangleShape
    Private WithEvents PnlSuperior As Panel
    Friend WithEvents LblNome As Label
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Panel3 As Panel
    Private WithEvents PnlSelecao As Panel
    Friend WithEvents LblProgressoEnvio As Label
    Friend WithEvents Lbl3 As Label
    Friend WithEvents Lbl2 As Label
    Friend WithEvents LblSelecionar As Label
    Friend WithEvents LblSelecTaxas As Label
    Friend WithEvents Lbl1 As Label
    Friend WithEvents ShapeContainer1 As PowerPacks.ShapeContainer
    Friend WithEvents OS3 As PowerPacks.OvalShape
    Friend WithEvents OS1 As PowerPacks.OvalShape
    Friend WithEvents OS2 As PowerPacks.OvalShape
    Friend WithEvents Panel4 As Panel
    Friend WithEvents PnlControlo As Panel
    Private WithEvents Panel7 As Panel
    Friend WithEvents PBNEnviados As PictureBox
    Friend WithEvents PBEnviados As PictureBox
    Friend WithEvents TxtNEnviados As TextBox
    Friend WithEvents TxtEnviados As TextBox
    Friend WithEvents LblNaoEnviados As Label
    Friend WithEvents LblEnviados As Label
    Friend WithEvents LblTotal As Label
    Private WithEvents Panel2 As Panel
    Friend WithEvents ProgressBarLoja1 As ProgressBar
    Friend WithEvents PnlLoja1 As Panel
    Friend WithEvents Lbl100 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents LblCLoja As Label
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents TxtLoja1NAOOK As TextBox
    Friend WithEvents TxtLoja1OK As TextBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents CircularLoja1 As Circular
    Private WithEvents Panel1 As Panel
    Friend WithEvents LblTexto As Label
    Private WithEvents Panel6 As Panel
    Friend WithEvents TimerLojas As Timer
    Friend WithEvents LblDadosEnviados As Label
    Friend WithEvents LblAEnviarDados As Label
    Private WithEvents Panel9 As Panel
    Private WithEvents Panel8 As Panel
End Class
