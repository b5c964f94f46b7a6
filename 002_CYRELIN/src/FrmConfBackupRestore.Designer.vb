<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmConfBackupRestore
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmConfBackupRestore))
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
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.BtnRepor = New System.Windows.Forms.Button()
        Me.PBRepor = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LblTexto = New System.Windows.Forms.Label()
        Me.LblIndicacao = New System.Windows.Forms.Label()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSRepor = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlSuperiorBlack = New System.Windows.Forms.Panel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.LblCancelar = New System.Windows.Forms.Label()
        Me.PBCancelar = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSCancelarVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlEsquerdo = New System.Windows.Forms.Panel()
        Me.PnlMsg2 = New System.Windows.Forms.Panel()
        Me.BtnCancelar2 = New System.Windows.Forms.Button()
        Me.lblMsg2 = New System.Windows.Forms.Label()
        Me.lblSuperior2 = New System.Windows.Forms.Label()
        Me.PBClose2 = New System.Windows.Forms.PictureBox()
        Me.BtnSim2 = New System.Windows.Forms.Button()
        Me.PBNao2 = New System.Windows.Forms.PictureBox()
        Me.PBEliminar2 = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.BtnRBk = New System.Windows.Forms.Button()
        Me.BtnNovoBK = New System.Windows.Forms.Button()
        Me.LblUserDesi = New System.Windows.Forms.Label()
        Me.LblHoraDesi = New System.Windows.Forms.Label()
        Me.LblDataDesi = New System.Windows.Forms.Label()
        Me.LblNomeDesi = New System.Windows.Forms.Label()
        Me.LblUser = New System.Windows.Forms.Label()
        Me.LblHora = New System.Windows.Forms.Label()
        Me.LblData = New System.Windows.Forms.Label()
        Me.LblNomeBK = New System.Windows.Forms.Label()
        Me.LblRestaurar = New System.Windows.Forms.Label()
        Me.PBRestaurarBackup = New System.Windows.Forms.PictureBox()
        Me.LblNovoBackup = New System.Windows.Forms.Label()
        Me.PBNovoBackup = New System.Windows.Forms.PictureBox()
        Me.LblUltimoBackup = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.LblContador = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSRBkVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSNBkVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSUltimoBackup = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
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
        Me.PnlSuperior.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.PBRepor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlSuperiorBlack.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEsquerdo.SuspendLayout()
        Me.PnlMsg2.SuspendLayout()
        CType(Me.PBClose2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBNao2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEliminar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRestaurarBackup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBNovoBackup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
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
        Me.PnlSuperior.TabIndex = 98
        '
        'PnlRestauro
        '
        Me.PnlRestauro.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.PnlRestauro.Location = New System.Drawing.Point(518, 60)
        Me.PnlRestauro.Name = "PnlRestauro"
        Me.PnlRestauro.Size = New System.Drawing.Size(137, 4)
        Me.PnlRestauro.TabIndex = 183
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
        Me.LblConfig4.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblConfig4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblConfig4.Location = New System.Drawing.Point(514, 41)
        Me.LblConfig4.Name = "LblConfig4"
        Me.LblConfig4.Size = New System.Drawing.Size(148, 20)
        Me.LblConfig4.TabIndex = 179
        Me.LblConfig4.Text = "Backup and Restore"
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
        Me.LblConfig2.Cursor = System.Windows.Forms.Cursors.Default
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
        Me.PnlBarraBotoes.Location = New System.Drawing.Point(14, 60)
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
        Me.LblConfig0.Cursor = System.Windows.Forms.Cursors.Hand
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
        Me.Panel3.Size = New System.Drawing.Size(22, 533)
        Me.Panel3.TabIndex = 100
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Controls.Add(Me.BtnRepor)
        Me.Panel6.Controls.Add(Me.PBRepor)
        Me.Panel6.Controls.Add(Me.Panel2)
        Me.Panel6.Controls.Add(Me.LblTexto)
        Me.Panel6.Controls.Add(Me.LblIndicacao)
        Me.Panel6.Controls.Add(Me.ShapeContainer3)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(22, 67)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1178, 63)
        Me.Panel6.TabIndex = 161
        '
        'BtnRepor
        '
        Me.BtnRepor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnRepor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnRepor.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnRepor.FlatAppearance.BorderSize = 0
        Me.BtnRepor.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.BtnRepor.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.BtnRepor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRepor.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRepor.Image = My.Resources.red_repor_definicoes_16x16
        Me.BtnRepor.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnRepor.Location = New System.Drawing.Point(920, 28)
        Me.BtnRepor.Name = "BtnRepor"
        Me.BtnRepor.Size = New System.Drawing.Size(232, 25)
        Me.BtnRepor.TabIndex = 210
        Me.BtnRepor.Text = "Repor definições de fábrica"
        Me.BtnRepor.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnRepor.UseVisualStyleBackColor = True
        '
        'PBRepor
        '
        Me.PBRepor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBRepor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBRepor.Image = CType(resources.GetObject("PBRepor.Image"), System.Drawing.Image)
        Me.PBRepor.Location = New System.Drawing.Point(915, 23)
        Me.PBRepor.Name = "PBRepor"
        Me.PBRepor.Size = New System.Drawing.Size(242, 35)
        Me.PBRepor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBRepor.TabIndex = 190
        Me.PBRepor.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(1163, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(15, 63)
        Me.Panel2.TabIndex = 164
        '
        'LblTexto
        '
        Me.LblTexto.AutoSize = True
        Me.LblTexto.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTexto.Location = New System.Drawing.Point(21, 21)
        Me.LblTexto.Name = "LblTexto"
        Me.LblTexto.Size = New System.Drawing.Size(268, 20)
        Me.LblTexto.TabIndex = 0
        Me.LblTexto.Text = "Gerir backup's e definições de fábrica"
        '
        'LblIndicacao
        '
        Me.LblIndicacao.AutoSize = True
        Me.LblIndicacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIndicacao.ForeColor = System.Drawing.Color.Gray
        Me.LblIndicacao.Location = New System.Drawing.Point(21, 42)
        Me.LblIndicacao.Name = "LblIndicacao"
        Me.LblIndicacao.Size = New System.Drawing.Size(164, 15)
        Me.LblIndicacao.TabIndex = 2
        Me.LblIndicacao.Text = "Faça backup's dos seus dados"
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSRepor})
        Me.ShapeContainer3.Size = New System.Drawing.Size(1178, 63)
        Me.ShapeContainer3.TabIndex = 196
        Me.ShapeContainer3.TabStop = False
        '
        'RSRepor
        '
        Me.RSRepor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSRepor.BorderColor = System.Drawing.Color.White
        Me.RSRepor.CornerRadius = 3
        Me.RSRepor.Location = New System.Drawing.Point(918, 26)
        Me.RSRepor.Name = "RSRepor"
        Me.RSRepor.Size = New System.Drawing.Size(235, 28)
        Me.RSRepor.Visible = False
        '
        'PnlSuperiorBlack
        '
        Me.PnlSuperiorBlack.BackColor = System.Drawing.Color.White
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox4)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblCancelar)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBCancelar)
        Me.PnlSuperiorBlack.Controls.Add(Me.ShapeContainer2)
        Me.PnlSuperiorBlack.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlSuperiorBlack.Location = New System.Drawing.Point(22, 542)
        Me.PnlSuperiorBlack.Name = "PnlSuperiorBlack"
        Me.PnlSuperiorBlack.Size = New System.Drawing.Size(1178, 58)
        Me.PnlSuperiorBlack.TabIndex = 162
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.ErrorImage = Nothing
        Me.PictureBox4.Image = My.Resources.voltar_1_16x16
        Me.PictureBox4.Location = New System.Drawing.Point(32, 18)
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
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSCancelarVer})
        Me.ShapeContainer2.Size = New System.Drawing.Size(1178, 58)
        Me.ShapeContainer2.TabIndex = 174
        Me.ShapeContainer2.TabStop = False
        '
        'RSCancelarVer
        '
        Me.RSCancelarVer.BorderColor = System.Drawing.Color.White
        Me.RSCancelarVer.CornerRadius = 3
        Me.RSCancelarVer.Location = New System.Drawing.Point(23, 12)
        Me.RSCancelarVer.Name = "RSCancelarVer"
        Me.RSCancelarVer.Size = New System.Drawing.Size(105, 32)
        Me.RSCancelarVer.Visible = False
        '
        'PnlEsquerdo
        '
        Me.PnlEsquerdo.BackColor = System.Drawing.Color.White
        Me.PnlEsquerdo.Controls.Add(Me.PnlMsg2)
        Me.PnlEsquerdo.Controls.Add(Me.BtnRBk)
        Me.PnlEsquerdo.Controls.Add(Me.BtnNovoBK)
        Me.PnlEsquerdo.Controls.Add(Me.LblUserDesi)
        Me.PnlEsquerdo.Controls.Add(Me.LblHoraDesi)
        Me.PnlEsquerdo.Controls.Add(Me.LblDataDesi)
        Me.PnlEsquerdo.Controls.Add(Me.LblNomeDesi)
        Me.PnlEsquerdo.Controls.Add(Me.LblUser)
        Me.PnlEsquerdo.Controls.Add(Me.LblHora)
        Me.PnlEsquerdo.Controls.Add(Me.LblData)
        Me.PnlEsquerdo.Controls.Add(Me.LblNomeBK)
        Me.PnlEsquerdo.Controls.Add(Me.LblRestaurar)
        Me.PnlEsquerdo.Controls.Add(Me.PBRestaurarBackup)
        Me.PnlEsquerdo.Controls.Add(Me.LblNovoBackup)
        Me.PnlEsquerdo.Controls.Add(Me.PBNovoBackup)
        Me.PnlEsquerdo.Controls.Add(Me.LblUltimoBackup)
        Me.PnlEsquerdo.Controls.Add(Me.Panel1)
        Me.PnlEsquerdo.Controls.Add(Me.Panel11)
        Me.PnlEsquerdo.Controls.Add(Me.ShapeContainer1)
        Me.PnlEsquerdo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlEsquerdo.Location = New System.Drawing.Point(22, 130)
        Me.PnlEsquerdo.Name = "PnlEsquerdo"
        Me.PnlEsquerdo.Size = New System.Drawing.Size(1178, 412)
        Me.PnlEsquerdo.TabIndex = 163
        '
        'PnlMsg2
        '
        Me.PnlMsg2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PnlMsg2.BackColor = System.Drawing.Color.White
        Me.PnlMsg2.Controls.Add(Me.BtnCancelar2)
        Me.PnlMsg2.Controls.Add(Me.lblMsg2)
        Me.PnlMsg2.Controls.Add(Me.lblSuperior2)
        Me.PnlMsg2.Controls.Add(Me.PBClose2)
        Me.PnlMsg2.Controls.Add(Me.BtnSim2)
        Me.PnlMsg2.Controls.Add(Me.PBNao2)
        Me.PnlMsg2.Controls.Add(Me.PBEliminar2)
        Me.PnlMsg2.Controls.Add(Me.ShapeContainer4)
        Me.PnlMsg2.Location = New System.Drawing.Point(345, 35)
        Me.PnlMsg2.Name = "PnlMsg2"
        Me.PnlMsg2.Size = New System.Drawing.Size(403, 188)
        Me.PnlMsg2.TabIndex = 211
        Me.PnlMsg2.Visible = False
        '
        'BtnCancelar2
        '
        Me.BtnCancelar2.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.BtnCancelar2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCancelar2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.BtnCancelar2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.BtnCancelar2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.BtnCancelar2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCancelar2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancelar2.ForeColor = System.Drawing.Color.White
        Me.BtnCancelar2.Image = CType(resources.GetObject("BtnCancelar2.Image"), System.Drawing.Image)
        Me.BtnCancelar2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCancelar2.Location = New System.Drawing.Point(23, 143)
        Me.BtnCancelar2.Name = "BtnCancelar2"
        Me.BtnCancelar2.Size = New System.Drawing.Size(103, 30)
        Me.BtnCancelar2.TabIndex = 204
        Me.BtnCancelar2.Text = "      CANCELAR"
        Me.BtnCancelar2.UseVisualStyleBackColor = False
        '
        'lblMsg2
        '
        Me.lblMsg2.BackColor = System.Drawing.Color.White
        Me.lblMsg2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.lblMsg2.Location = New System.Drawing.Point(24, 42)
        Me.lblMsg2.Name = "lblMsg2"
        Me.lblMsg2.Size = New System.Drawing.Size(338, 82)
        Me.lblMsg2.TabIndex = 208
        Me.lblMsg2.Text = "TEXTO CENTRO"
        Me.lblMsg2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSuperior2
        '
        Me.lblSuperior2.BackColor = System.Drawing.Color.White
        Me.lblSuperior2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSuperior2.ForeColor = System.Drawing.Color.Black
        Me.lblSuperior2.Location = New System.Drawing.Point(20, 5)
        Me.lblSuperior2.Name = "lblSuperior2"
        Me.lblSuperior2.Size = New System.Drawing.Size(322, 20)
        Me.lblSuperior2.TabIndex = 207
        Me.lblSuperior2.Text = "TEXTO SUPERIOR"
        Me.lblSuperior2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBClose2
        '
        Me.PBClose2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBClose2.BackColor = System.Drawing.Color.White
        Me.PBClose2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBClose2.ErrorImage = Nothing
        Me.PBClose2.Image = CType(resources.GetObject("PBClose2.Image"), System.Drawing.Image)
        Me.PBClose2.Location = New System.Drawing.Point(371, 5)
        Me.PBClose2.Name = "PBClose2"
        Me.PBClose2.Size = New System.Drawing.Size(20, 20)
        Me.PBClose2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBClose2.TabIndex = 206
        Me.PBClose2.TabStop = False
        '
        'BtnSim2
        '
        Me.BtnSim2.BackColor = System.Drawing.Color.White
        Me.BtnSim2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BtnSim2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnSim2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnSim2.FlatAppearance.BorderSize = 0
        Me.BtnSim2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.BtnSim2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.BtnSim2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSim2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSim2.ForeColor = System.Drawing.Color.Black
        Me.BtnSim2.Image = My.Resources.check_16x16_Red
        Me.BtnSim2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnSim2.Location = New System.Drawing.Point(284, 144)
        Me.BtnSim2.Name = "BtnSim2"
        Me.BtnSim2.Size = New System.Drawing.Size(106, 30)
        Me.BtnSim2.TabIndex = 205
        Me.BtnSim2.Text = "      CONFIRMAR"
        Me.BtnSim2.UseVisualStyleBackColor = False
        '
        'PBNao2
        '
        Me.PBNao2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBNao2.BackColor = System.Drawing.Color.White
        Me.PBNao2.BackgroundImage = CType(resources.GetObject("PBNao2.BackgroundImage"), System.Drawing.Image)
        Me.PBNao2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBNao2.Location = New System.Drawing.Point(16, 139)
        Me.PBNao2.Name = "PBNao2"
        Me.PBNao2.Size = New System.Drawing.Size(116, 41)
        Me.PBNao2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBNao2.TabIndex = 203
        Me.PBNao2.TabStop = False
        '
        'PBEliminar2
        '
        Me.PBEliminar2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBEliminar2.BackColor = System.Drawing.Color.White
        Me.PBEliminar2.BackgroundImage = CType(resources.GetObject("PBEliminar2.BackgroundImage"), System.Drawing.Image)
        Me.PBEliminar2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBEliminar2.Location = New System.Drawing.Point(278, 139)
        Me.PBEliminar2.Name = "PBEliminar2"
        Me.PBEliminar2.Size = New System.Drawing.Size(116, 41)
        Me.PBEliminar2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEliminar2.TabIndex = 202
        Me.PBEliminar2.TabStop = False
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1, Me.RectangleShape4, Me.RectangleShape5})
        Me.ShapeContainer4.Size = New System.Drawing.Size(403, 188)
        Me.ShapeContainer4.TabIndex = 209
        Me.ShapeContainer4.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RectangleShape1.Location = New System.Drawing.Point(1, 30)
        Me.RectangleShape1.Name = "RectangleShape3"
        Me.RectangleShape1.Size = New System.Drawing.Size(400, 0)
        '
        'RectangleShape4
        '
        Me.RectangleShape4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RectangleShape4.CornerRadius = 3
        Me.RectangleShape4.FillColor = System.Drawing.Color.White
        Me.RectangleShape4.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.RectangleShape4.Location = New System.Drawing.Point(0, 0)
        Me.RectangleShape4.Name = "RSBorderForm"
        Me.RectangleShape4.Size = New System.Drawing.Size(401, 186)
        '
        'RectangleShape5
        '
        Me.RectangleShape5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RectangleShape5.Location = New System.Drawing.Point(1, 30)
        Me.RectangleShape5.Name = "RectangleShape2"
        Me.RectangleShape5.Size = New System.Drawing.Size(397, 0)
        '
        'BtnRBk
        '
        Me.BtnRBk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnRBk.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnRBk.FlatAppearance.BorderSize = 0
        Me.BtnRBk.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.BtnRBk.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.BtnRBk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRBk.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRBk.Image = My.Resources.red_restaurar_backup_16x16
        Me.BtnRBk.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnRBk.Location = New System.Drawing.Point(30, 289)
        Me.BtnRBk.Name = "BtnRBk"
        Me.BtnRBk.Size = New System.Drawing.Size(228, 30)
        Me.BtnRBk.TabIndex = 209
        Me.BtnRBk.Text = "Restaurar "
        Me.BtnRBk.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnRBk.UseVisualStyleBackColor = True
        '
        'BtnNovoBK
        '
        Me.BtnNovoBK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnNovoBK.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnNovoBK.FlatAppearance.BorderSize = 0
        Me.BtnNovoBK.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.BtnNovoBK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.BtnNovoBK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnNovoBK.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNovoBK.Image = My.Resources.red_novo_backup_16x16
        Me.BtnNovoBK.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnNovoBK.Location = New System.Drawing.Point(30, 200)
        Me.BtnNovoBK.Name = "BtnNovoBK"
        Me.BtnNovoBK.Size = New System.Drawing.Size(228, 30)
        Me.BtnNovoBK.TabIndex = 208
        Me.BtnNovoBK.Text = "Novo Backup"
        Me.BtnNovoBK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnNovoBK.UseVisualStyleBackColor = True
        '
        'LblUserDesi
        '
        Me.LblUserDesi.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblUserDesi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUserDesi.ForeColor = System.Drawing.Color.DarkGray
        Me.LblUserDesi.Location = New System.Drawing.Point(493, 110)
        Me.LblUserDesi.Name = "LblUserDesi"
        Me.LblUserDesi.Size = New System.Drawing.Size(145, 20)
        Me.LblUserDesi.TabIndex = 207
        Me.LblUserDesi.Text = "nome do utilizador"
        '
        'LblHoraDesi
        '
        Me.LblHoraDesi.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblHoraDesi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHoraDesi.ForeColor = System.Drawing.Color.DarkGray
        Me.LblHoraDesi.Location = New System.Drawing.Point(342, 110)
        Me.LblHoraDesi.Name = "LblHoraDesi"
        Me.LblHoraDesi.Size = New System.Drawing.Size(145, 20)
        Me.LblHoraDesi.TabIndex = 206
        Me.LblHoraDesi.Text = "14:53h"
        '
        'LblDataDesi
        '
        Me.LblDataDesi.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblDataDesi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDataDesi.ForeColor = System.Drawing.Color.DarkGray
        Me.LblDataDesi.Location = New System.Drawing.Point(191, 110)
        Me.LblDataDesi.Name = "LblDataDesi"
        Me.LblDataDesi.Size = New System.Drawing.Size(145, 20)
        Me.LblDataDesi.TabIndex = 205
        Me.LblDataDesi.Text = "dd / mm / aaaa"
        '
        'LblNomeDesi
        '
        Me.LblNomeDesi.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblNomeDesi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomeDesi.ForeColor = System.Drawing.Color.DarkGray
        Me.LblNomeDesi.Location = New System.Drawing.Point(40, 110)
        Me.LblNomeDesi.Name = "LblNomeDesi"
        Me.LblNomeDesi.Size = New System.Drawing.Size(145, 20)
        Me.LblNomeDesi.TabIndex = 204
        Me.LblNomeDesi.Text = "CYRELIN_20200122.BAK"
        '
        'LblUser
        '
        Me.LblUser.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblUser.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUser.Location = New System.Drawing.Point(493, 81)
        Me.LblUser.Name = "LblUser"
        Me.LblUser.Size = New System.Drawing.Size(145, 20)
        Me.LblUser.TabIndex = 203
        Me.LblUser.Text = "utilizador"
        '
        'LblHora
        '
        Me.LblHora.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblHora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHora.Location = New System.Drawing.Point(342, 81)
        Me.LblHora.Name = "LblHora"
        Me.LblHora.Size = New System.Drawing.Size(145, 20)
        Me.LblHora.TabIndex = 202
        Me.LblHora.Text = "hora"
        '
        'LblData
        '
        Me.LblData.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblData.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblData.Location = New System.Drawing.Point(191, 81)
        Me.LblData.Name = "LblData"
        Me.LblData.Size = New System.Drawing.Size(145, 20)
        Me.LblData.TabIndex = 201
        Me.LblData.Text = "data"
        '
        'LblNomeBK
        '
        Me.LblNomeBK.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblNomeBK.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomeBK.Location = New System.Drawing.Point(40, 81)
        Me.LblNomeBK.Name = "LblNomeBK"
        Me.LblNomeBK.Size = New System.Drawing.Size(145, 20)
        Me.LblNomeBK.TabIndex = 200
        Me.LblNomeBK.Text = "nome"
        '
        'LblRestaurar
        '
        Me.LblRestaurar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRestaurar.Location = New System.Drawing.Point(22, 260)
        Me.LblRestaurar.Name = "LblRestaurar"
        Me.LblRestaurar.Size = New System.Drawing.Size(314, 20)
        Me.LblRestaurar.TabIndex = 194
        Me.LblRestaurar.Text = "Restaurar backup"
        '
        'PBRestaurarBackup
        '
        Me.PBRestaurarBackup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBRestaurarBackup.Image = CType(resources.GetObject("PBRestaurarBackup.Image"), System.Drawing.Image)
        Me.PBRestaurarBackup.Location = New System.Drawing.Point(23, 283)
        Me.PBRestaurarBackup.Name = "PBRestaurarBackup"
        Me.PBRestaurarBackup.Size = New System.Drawing.Size(246, 42)
        Me.PBRestaurarBackup.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBRestaurarBackup.TabIndex = 193
        Me.PBRestaurarBackup.TabStop = False
        '
        'LblNovoBackup
        '
        Me.LblNovoBackup.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNovoBackup.Location = New System.Drawing.Point(22, 172)
        Me.LblNovoBackup.Name = "LblNovoBackup"
        Me.LblNovoBackup.Size = New System.Drawing.Size(314, 20)
        Me.LblNovoBackup.TabIndex = 192
        Me.LblNovoBackup.Text = "Realizar um novo backup"
        '
        'PBNovoBackup
        '
        Me.PBNovoBackup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBNovoBackup.Image = CType(resources.GetObject("PBNovoBackup.Image"), System.Drawing.Image)
        Me.PBNovoBackup.Location = New System.Drawing.Point(23, 195)
        Me.PBNovoBackup.Name = "PBNovoBackup"
        Me.PBNovoBackup.Size = New System.Drawing.Size(246, 42)
        Me.PBNovoBackup.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBNovoBackup.TabIndex = 191
        Me.PBNovoBackup.TabStop = False
        '
        'LblUltimoBackup
        '
        Me.LblUltimoBackup.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUltimoBackup.Location = New System.Drawing.Point(22, 50)
        Me.LblUltimoBackup.Name = "LblUltimoBackup"
        Me.LblUltimoBackup.Size = New System.Drawing.Size(291, 20)
        Me.LblUltimoBackup.TabIndex = 188
        Me.LblUltimoBackup.Text = "Último backup"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(1163, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(15, 388)
        Me.Panel1.TabIndex = 163
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel11.Controls.Add(Me.LblContador)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel11.Location = New System.Drawing.Point(0, 388)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1178, 24)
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
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSRBkVer, Me.RSNBkVer, Me.RSUltimoBackup})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1178, 412)
        Me.ShapeContainer1.TabIndex = 189
        Me.ShapeContainer1.TabStop = False
        '
        'RSRBkVer
        '
        Me.RSRBkVer.BorderColor = System.Drawing.Color.White
        Me.RSRBkVer.CornerRadius = 3
        Me.RSRBkVer.Location = New System.Drawing.Point(28, 287)
        Me.RSRBkVer.Name = "RSRBkVer"
        Me.RSRBkVer.Size = New System.Drawing.Size(234, 33)
        Me.RSRBkVer.Visible = False
        '
        'RSNBkVer
        '
        Me.RSNBkVer.BorderColor = System.Drawing.Color.White
        Me.RSNBkVer.CornerRadius = 3
        Me.RSNBkVer.Location = New System.Drawing.Point(28, 198)
        Me.RSNBkVer.Name = "RSNBkVer"
        Me.RSNBkVer.Size = New System.Drawing.Size(235, 33)
        Me.RSNBkVer.Visible = False
        '
        'RSUltimoBackup
        '
        Me.RSUltimoBackup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSUltimoBackup.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSUltimoBackup.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSUltimoBackup.CornerRadius = 5
        Me.RSUltimoBackup.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.RSUltimoBackup.Location = New System.Drawing.Point(23, 71)
        Me.RSUltimoBackup.Name = "RSUltimoBackup"
        Me.RSUltimoBackup.Size = New System.Drawing.Size(618, 70)
        '
        'OpenFileDialog1
        '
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
        Me.PnlMsg.Location = New System.Drawing.Point(366, 166)
        Me.PnlMsg.Name = "PnlMsg"
        Me.PnlMsg.Size = New System.Drawing.Size(403, 188)
        Me.PnlMsg.TabIndex = 167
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
        Me.BtnSim.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnSim.FlatAppearance.BorderSize = 0
        Me.BtnSim.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.BtnSim.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.BtnSim.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSim.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSim.ForeColor = System.Drawing.Color.Black
        Me.BtnSim.Image = My.Resources.check_16x16_Red
        Me.BtnSim.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnSim.Location = New System.Drawing.Point(284, 144)
        Me.BtnSim.Name = "BtnSim"
        Me.BtnSim.Size = New System.Drawing.Size(106, 30)
        Me.BtnSim.TabIndex = 205
        Me.BtnSim.Text = "      CONFIRMAR"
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
        Me.RSBorderForm.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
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
        'FrmConfBackupRestore
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1200, 600)
        Me.Controls.Add(Me.PnlMsg)
        Me.Controls.Add(Me.PnlEsquerdo)
        Me.Controls.Add(Me.PnlSuperiorBlack)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.PnlSuperior)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmConfBackupRestore"
        Me.Text = "FrmConfBackupRestore"
        Me.PnlSuperior.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.PBRepor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlSuperiorBlack.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEsquerdo.ResumeLayout(False)
        Me.PnlMsg2.ResumeLayout(False)
        CType(Me.PBClose2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBNao2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEliminar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRestaurarBackup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBNovoBackup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.PnlMsg.ResumeLayout(False)
        CType(Me.PBClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBNao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents PnlSuperior As Panel
    Friend WithEvents LblConfig5 As Label
    Friend WithEvents LblConfig4 As Label
    Friend WithEvents LblConfig3 As Label
    Friend WithEvents LblConfig2 As Label
    Friend WithEvents PnlBarraBotoes As Panel
    Public WithEvents LblConfig1 As Label
    Friend WithEvents LblConfig0 As Label
    Friend WithEvents LblGeral As Label
    Friend WithEvents LblNome As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents LblTexto As Label
    Friend WithEvents LblIndicacao As Label
    Private WithEvents PnlSuperiorBlack As Panel
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents LblCancelar As Label
    Friend WithEvents PBCancelar As PictureBox
    Friend WithEvents PnlEsquerdo As Panel
    Friend WithEvents Panel1 As Panel
    Private WithEvents Panel11 As Panel
    Friend WithEvents LblContador As Label
    Friend WithEvents LblUltimoBackup As Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSUltimoBackup As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PBRepor As PictureBox
    Friend WithEvents LblNovoBackup As Label
    Friend WithEvents PBNovoBackup As PictureBox
    Friend WithEvents LblRestaurar As Label
    Friend WithEvents PBRestaurarBackup As PictureBox
    Friend WithEvents LblUserDesi As Label
    Friend WithEvents LblHoraDesi As Label
    Friend WithEvents LblDataDesi As Label
    Friend WithEvents LblNomeDesi As Label
    Friend WithEvents LblUser As Label
    Friend WithEvents LblHora As Label
    Friend WithEvents LblData As Label
    Friend WithEvents LblNomeBK As Label
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSCancelarVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PnlRestauro As Panel
    Friend WithEvents PnlMsg As Panel
    Friend WithEvents BtnCancelar As Button
    Friend WithEvents lblMsg As Label
    Friend WithEvents lblSuperior As Label
    Friend WithEvents PBClose As PictureBox
    Friend WithEvents BtnSim As Button
    Friend WithEvents PBNao As PictureBox
    Friend WithEvents PBEliminar As PictureBox
    Friend WithEvents ShapeContainer6 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSBorderForm As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSNBkVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSRBkVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSRepor As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents BtnRBk As Button
    Friend WithEvents BtnNovoBK As Button
    Friend WithEvents BtnRepor As Button
    Friend WithEvents PnlMsg2 As Panel
    Friend WithEvents BtnCancelar2 As Button
    Friend WithEvents lblMsg2 As Label
    Friend WithEvents lblSuperior2 As Label
    Friend WithEvents PBClose2 As PictureBox
    Friend WithEvents BtnSim2 As Button
    Friend WithEvents PBNao2 As PictureBox
    Friend WithEvents PBEliminar2 As PictureBox
    Friend WithEvents ShapeContainer4 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
End Class
