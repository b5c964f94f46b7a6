<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmConfigPrecos
    Inherits System.Windows.Forms.Form

    'Form remplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmConfigPrecos))
        Me.PnlSuperiorBlack = New System.Windows.Forms.Panel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.LblCancelar = New System.Windows.Forms.Label()
        Me.PBCancelar = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSCancelarVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.LblContador = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LblPVisiveis = New System.Windows.Forms.Label()
        Me.LblMargens = New System.Windows.Forms.Label()
        Me.PBChkVer1 = New System.Windows.Forms.PictureBox()
        Me.PBChkVer2 = New System.Windows.Forms.PictureBox()
        Me.LblPreco1 = New System.Windows.Forms.Label()
        Me.LblSempreVisivel = New System.Windows.Forms.Label()
        Me.PBChkVer3 = New System.Windows.Forms.PictureBox()
        Me.PBChkVer4 = New System.Windows.Forms.PictureBox()
        Me.PBChkVerPCusto = New System.Windows.Forms.PictureBox()
        Me.PBChkVerMargemVenda = New System.Windows.Forms.PictureBox()
        Me.PBChkVerMargemCompra = New System.Windows.Forms.PictureBox()
        Me.LblIndicacao = New System.Windows.Forms.Label()
        Me.LblTexto = New System.Windows.Forms.Label()
        Me.PBGravar = New System.Windows.Forms.PictureBox()
        Me.PBGrava = New System.Windows.Forms.PictureBox()
        Me.LblGravar = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSGuardarVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LblNome = New System.Windows.Forms.Label()
        Me.LblGeral = New System.Windows.Forms.Label()
        Me.LblConfig0 = New System.Windows.Forms.Label()
        Me.LblConfig1 = New System.Windows.Forms.Label()
        Me.PnlBarraBotoes = New System.Windows.Forms.Panel()
        Me.LblConfig2 = New System.Windows.Forms.Label()
        Me.LblConfig3 = New System.Windows.Forms.Label()
        Me.LblConfig4 = New System.Windows.Forms.Label()
        Me.LblConfig5 = New System.Windows.Forms.Label()
        Me.PnlSuperior = New System.Windows.Forms.Panel()
        Me.ChkPreco2 = New System.Windows.Forms.CheckBox()
        Me.ChkPreco3 = New System.Windows.Forms.CheckBox()
        Me.ChkPreco4 = New System.Windows.Forms.CheckBox()
        Me.ChkPrecoCusto = New System.Windows.Forms.CheckBox()
        Me.ChkMargemVenda = New System.Windows.Forms.CheckBox()
        Me.ChkMargemCompra = New System.Windows.Forms.CheckBox()
        Me.PnlSuperiorBlack.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        CType(Me.PBChkVer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBChkVer2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBChkVer3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBChkVer4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBChkVerPCusto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBChkVerMargemVenda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBChkVerMargemCompra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGravar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGrava, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.PnlSuperior.SuspendLayout()
        Me.SuspendLayout()
        '
        'PnlSuperiorBlack
        '
        Me.PnlSuperiorBlack.BackColor = System.Drawing.Color.White
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox4)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblCancelar)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBCancelar)
        Me.PnlSuperiorBlack.Controls.Add(Me.ShapeContainer1)
        Me.PnlSuperiorBlack.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlSuperiorBlack.Location = New System.Drawing.Point(0, 542)
        Me.PnlSuperiorBlack.Name = "PnlSuperiorBlack"
        Me.PnlSuperiorBlack.Size = New System.Drawing.Size(1200, 58)
        Me.PnlSuperiorBlack.TabIndex = 101
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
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
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSCancelarVer})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1200, 58)
        Me.ShapeContainer1.TabIndex = 174
        Me.ShapeContainer1.TabStop = False
        '
        'RSCancelarVer
        '
        Me.RSCancelarVer.BorderColor = System.Drawing.Color.White
        Me.RSCancelarVer.CornerRadius = 3
        Me.RSCancelarVer.Location = New System.Drawing.Point(24, 13)
        Me.RSCancelarVer.Name = "RSCancelarVer"
        Me.RSCancelarVer.Size = New System.Drawing.Size(104, 31)
        Me.RSCancelarVer.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(1185, 67)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(15, 451)
        Me.Panel1.TabIndex = 166
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel11.Controls.Add(Me.LblContador)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel11.Location = New System.Drawing.Point(15, 518)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1185, 24)
        Me.Panel11.TabIndex = 165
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
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(0, 67)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(15, 475)
        Me.Panel3.TabIndex = 164
        '
        'LblPVisiveis
        '
        Me.LblPVisiveis.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LblPVisiveis.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPVisiveis.Location = New System.Drawing.Point(37, 158)
        Me.LblPVisiveis.Name = "LblPVisiveis"
        Me.LblPVisiveis.Size = New System.Drawing.Size(132, 20)
        Me.LblPVisiveis.TabIndex = 175
        Me.LblPVisiveis.Text = "Preços Visíveis"
        Me.LblPVisiveis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblMargens
        '
        Me.LblMargens.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LblMargens.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMargens.Location = New System.Drawing.Point(316, 158)
        Me.LblMargens.Name = "LblMargens"
        Me.LblMargens.Size = New System.Drawing.Size(144, 20)
        Me.LblMargens.TabIndex = 176
        Me.LblMargens.Text = "Margens Visíveis"
        Me.LblMargens.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBChkVer1
        '
        Me.PBChkVer1.BackColor = System.Drawing.Color.Silver
        Me.PBChkVer1.ErrorImage = Nothing
        Me.PBChkVer1.Image = My.Resources.Resources.check_12x12_White
        Me.PBChkVer1.Location = New System.Drawing.Point(40, 197)
        Me.PBChkVer1.Name = "PBChkVer1"
        Me.PBChkVer1.Size = New System.Drawing.Size(13, 13)
        Me.PBChkVer1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBChkVer1.TabIndex = 177
        Me.PBChkVer1.TabStop = False
        '
        'PBChkVer2
        '
        Me.PBChkVer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PBChkVer2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBChkVer2.ErrorImage = Nothing
        Me.PBChkVer2.Image = My.Resources.Resources.check_12x12_White
        Me.PBChkVer2.Location = New System.Drawing.Point(40, 237)
        Me.PBChkVer2.Name = "PBChkVer2"
        Me.PBChkVer2.Size = New System.Drawing.Size(13, 13)
        Me.PBChkVer2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBChkVer2.TabIndex = 178
        Me.PBChkVer2.TabStop = False
        Me.PBChkVer2.Visible = False
        '
        'LblPreco1
        '
        Me.LblPreco1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LblPreco1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPreco1.Location = New System.Drawing.Point(56, 196)
        Me.LblPreco1.Name = "LblPreco1"
        Me.LblPreco1.Size = New System.Drawing.Size(57, 15)
        Me.LblPreco1.TabIndex = 181
        Me.LblPreco1.Text = "Preço 1"
        Me.LblPreco1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblSempreVisivel
        '
        Me.LblSempreVisivel.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LblSempreVisivel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSempreVisivel.Location = New System.Drawing.Point(113, 196)
        Me.LblSempreVisivel.Name = "LblSempreVisivel"
        Me.LblSempreVisivel.Size = New System.Drawing.Size(96, 15)
        Me.LblSempreVisivel.TabIndex = 182
        Me.LblSempreVisivel.Text = "(sempre visível)"
        Me.LblSempreVisivel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBChkVer3
        '
        Me.PBChkVer3.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PBChkVer3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBChkVer3.ErrorImage = Nothing
        Me.PBChkVer3.Image = My.Resources.Resources.check_12x12_White
        Me.PBChkVer3.Location = New System.Drawing.Point(40, 275)
        Me.PBChkVer3.Name = "PBChkVer3"
        Me.PBChkVer3.Size = New System.Drawing.Size(13, 13)
        Me.PBChkVer3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBChkVer3.TabIndex = 184
        Me.PBChkVer3.TabStop = False
        Me.PBChkVer3.Visible = False
        '
        'PBChkVer4
        '
        Me.PBChkVer4.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PBChkVer4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBChkVer4.ErrorImage = Nothing
        Me.PBChkVer4.Image = My.Resources.Resources.check_12x12_White
        Me.PBChkVer4.Location = New System.Drawing.Point(40, 315)
        Me.PBChkVer4.Name = "PBChkVer4"
        Me.PBChkVer4.Size = New System.Drawing.Size(13, 13)
        Me.PBChkVer4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBChkVer4.TabIndex = 186
        Me.PBChkVer4.TabStop = False
        Me.PBChkVer4.Visible = False
        '
        'PBChkVerPCusto
        '
        Me.PBChkVerPCusto.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PBChkVerPCusto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBChkVerPCusto.ErrorImage = Nothing
        Me.PBChkVerPCusto.Image = My.Resources.Resources.check_12x12_White
        Me.PBChkVerPCusto.Location = New System.Drawing.Point(40, 355)
        Me.PBChkVerPCusto.Name = "PBChkVerPCusto"
        Me.PBChkVerPCusto.Size = New System.Drawing.Size(13, 13)
        Me.PBChkVerPCusto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBChkVerPCusto.TabIndex = 188
        Me.PBChkVerPCusto.TabStop = False
        Me.PBChkVerPCusto.Visible = False
        '
        'PBChkVerMargemVenda
        '
        Me.PBChkVerMargemVenda.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PBChkVerMargemVenda.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBChkVerMargemVenda.ErrorImage = Nothing
        Me.PBChkVerMargemVenda.Image = My.Resources.Resources.check_12x12_White
        Me.PBChkVerMargemVenda.Location = New System.Drawing.Point(319, 197)
        Me.PBChkVerMargemVenda.Name = "PBChkVerMargemVenda"
        Me.PBChkVerMargemVenda.Size = New System.Drawing.Size(13, 13)
        Me.PBChkVerMargemVenda.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBChkVerMargemVenda.TabIndex = 190
        Me.PBChkVerMargemVenda.TabStop = False
        Me.PBChkVerMargemVenda.Visible = False
        '
        'PBChkVerMargemCompra
        '
        Me.PBChkVerMargemCompra.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PBChkVerMargemCompra.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBChkVerMargemCompra.ErrorImage = Nothing
        Me.PBChkVerMargemCompra.Image = My.Resources.Resources.check_12x12_White
        Me.PBChkVerMargemCompra.Location = New System.Drawing.Point(319, 237)
        Me.PBChkVerMargemCompra.Name = "PBChkVerMargemCompra"
        Me.PBChkVerMargemCompra.Size = New System.Drawing.Size(13, 13)
        Me.PBChkVerMargemCompra.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBChkVerMargemCompra.TabIndex = 192
        Me.PBChkVerMargemCompra.TabStop = False
        Me.PBChkVerMargemCompra.Visible = False
        '
        'LblIndicacao
        '
        Me.LblIndicacao.AutoSize = True
        Me.LblIndicacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIndicacao.ForeColor = System.Drawing.Color.Gray
        Me.LblIndicacao.Location = New System.Drawing.Point(21, 32)
        Me.LblIndicacao.Name = "LblIndicacao"
        Me.LblIndicacao.Size = New System.Drawing.Size(292, 15)
        Me.LblIndicacao.TabIndex = 2
        Me.LblIndicacao.Text = "Selecione as opções que pretende que estejam visíveis"
        '
        'LblTexto
        '
        Me.LblTexto.AutoSize = True
        Me.LblTexto.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTexto.Location = New System.Drawing.Point(21, 11)
        Me.LblTexto.Name = "LblTexto"
        Me.LblTexto.Size = New System.Drawing.Size(261, 20)
        Me.LblTexto.TabIndex = 0
        Me.LblTexto.Text = "Selecionar preços e margens visíveis"
        '
        'PBGravar
        '
        Me.PBGravar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBGravar.BackColor = System.Drawing.Color.White
        Me.PBGravar.BackgroundImage = CType(resources.GetObject("PBGravar.BackgroundImage"), System.Drawing.Image)
        Me.PBGravar.Location = New System.Drawing.Point(1031, 7)
        Me.PBGravar.Name = "PBGravar"
        Me.PBGravar.Size = New System.Drawing.Size(119, 41)
        Me.PBGravar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBGravar.TabIndex = 168
        Me.PBGravar.TabStop = False
        '
        'PBGrava
        '
        Me.PBGrava.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBGrava.BackColor = System.Drawing.Color.White
        Me.PBGrava.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBGrava.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBGrava.ErrorImage = Nothing
        Me.PBGrava.Image = My.Resources.Resources.gravar_16x16
        Me.PBGrava.Location = New System.Drawing.Point(1045, 17)
        Me.PBGrava.Name = "PBGrava"
        Me.PBGrava.Size = New System.Drawing.Size(20, 20)
        Me.PBGrava.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBGrava.TabIndex = 173
        Me.PBGrava.TabStop = False
        '
        'LblGravar
        '
        Me.LblGravar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblGravar.BackColor = System.Drawing.Color.White
        Me.LblGravar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblGravar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblGravar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.LblGravar.Location = New System.Drawing.Point(1068, 17)
        Me.LblGravar.Name = "LblGravar"
        Me.LblGravar.Size = New System.Drawing.Size(74, 19)
        Me.LblGravar.TabIndex = 172
        Me.LblGravar.Text = "GRAVAR"
        Me.LblGravar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Controls.Add(Me.LblGravar)
        Me.Panel6.Controls.Add(Me.PBGrava)
        Me.Panel6.Controls.Add(Me.PBGravar)
        Me.Panel6.Controls.Add(Me.LblTexto)
        Me.Panel6.Controls.Add(Me.LblIndicacao)
        Me.Panel6.Controls.Add(Me.ShapeContainer2)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(15, 67)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1170, 56)
        Me.Panel6.TabIndex = 167
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSGuardarVer})
        Me.ShapeContainer2.Size = New System.Drawing.Size(1170, 56)
        Me.ShapeContainer2.TabIndex = 174
        Me.ShapeContainer2.TabStop = False
        '
        'RSGuardarVer
        '
        Me.RSGuardarVer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSGuardarVer.BorderColor = System.Drawing.Color.White
        Me.RSGuardarVer.CornerRadius = 3
        Me.RSGuardarVer.Location = New System.Drawing.Point(1039, 12)
        Me.RSGuardarVer.Name = "RSGuardarVer"
        Me.RSGuardarVer.Size = New System.Drawing.Size(104, 31)
        Me.RSGuardarVer.Visible = False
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
        'LblConfig1
        '
        Me.LblConfig1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LblConfig1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblConfig1.Location = New System.Drawing.Point(214, 41)
        Me.LblConfig1.Name = "LblConfig1"
        Me.LblConfig1.Size = New System.Drawing.Size(88, 20)
        Me.LblConfig1.TabIndex = 175
        Me.LblConfig1.Text = "Preços"
        Me.LblConfig1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'LblConfig5
        '
        Me.LblConfig5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblConfig5.Enabled = False
        Me.LblConfig5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblConfig5.Location = New System.Drawing.Point(668, 41)
        Me.LblConfig5.Name = "LblConfig5"
        Me.LblConfig5.Size = New System.Drawing.Size(148, 20)
        Me.LblConfig5.TabIndex = 180
        Me.LblConfig5.Text = "Base de dados"
        Me.LblConfig5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlSuperior
        '
        Me.PnlSuperior.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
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
        'ChkPreco2
        '
        Me.ChkPreco2.AutoSize = True
        Me.ChkPreco2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChkPreco2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkPreco2.Location = New System.Drawing.Point(40, 236)
        Me.ChkPreco2.Name = "ChkPreco2"
        Me.ChkPreco2.Size = New System.Drawing.Size(69, 17)
        Me.ChkPreco2.TabIndex = 194
        Me.ChkPreco2.Text = "  Preço 2"
        Me.ChkPreco2.UseVisualStyleBackColor = True
        '
        'ChkPreco3
        '
        Me.ChkPreco3.AutoSize = True
        Me.ChkPreco3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChkPreco3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkPreco3.Location = New System.Drawing.Point(40, 274)
        Me.ChkPreco3.Name = "ChkPreco3"
        Me.ChkPreco3.Size = New System.Drawing.Size(69, 17)
        Me.ChkPreco3.TabIndex = 195
        Me.ChkPreco3.Text = "  Preço 3"
        Me.ChkPreco3.UseVisualStyleBackColor = True
        '
        'ChkPreco4
        '
        Me.ChkPreco4.AutoSize = True
        Me.ChkPreco4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChkPreco4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkPreco4.Location = New System.Drawing.Point(40, 314)
        Me.ChkPreco4.Name = "ChkPreco4"
        Me.ChkPreco4.Size = New System.Drawing.Size(69, 17)
        Me.ChkPreco4.TabIndex = 196
        Me.ChkPreco4.Text = "  Preço 4"
        Me.ChkPreco4.UseVisualStyleBackColor = True
        '
        'ChkPrecoCusto
        '
        Me.ChkPrecoCusto.AutoSize = True
        Me.ChkPrecoCusto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChkPrecoCusto.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkPrecoCusto.Location = New System.Drawing.Point(40, 354)
        Me.ChkPrecoCusto.Name = "ChkPrecoCusto"
        Me.ChkPrecoCusto.Size = New System.Drawing.Size(93, 17)
        Me.ChkPrecoCusto.TabIndex = 197
        Me.ChkPrecoCusto.Text = "  Preço Custo"
        Me.ChkPrecoCusto.UseVisualStyleBackColor = True
        '
        'ChkMargemVenda
        '
        Me.ChkMargemVenda.AutoSize = True
        Me.ChkMargemVenda.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChkMargemVenda.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkMargemVenda.Location = New System.Drawing.Point(319, 196)
        Me.ChkMargemVenda.Name = "ChkMargemVenda"
        Me.ChkMargemVenda.Size = New System.Drawing.Size(150, 17)
        Me.ChkMargemVenda.TabIndex = 198
        Me.ChkMargemVenda.Text = "  Margem sobre a Venda"
        Me.ChkMargemVenda.UseVisualStyleBackColor = True
        '
        'ChkMargemCompra
        '
        Me.ChkMargemCompra.AutoSize = True
        Me.ChkMargemCompra.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChkMargemCompra.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkMargemCompra.Location = New System.Drawing.Point(319, 236)
        Me.ChkMargemCompra.Name = "ChkMargemCompra"
        Me.ChkMargemCompra.Size = New System.Drawing.Size(158, 17)
        Me.ChkMargemCompra.TabIndex = 199
        Me.ChkMargemCompra.Text = "  Margem sobre a Compra"
        Me.ChkMargemCompra.UseVisualStyleBackColor = True
        '
        'FrmConfigPrecos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1200, 600)
        Me.Controls.Add(Me.PBChkVerMargemCompra)
        Me.Controls.Add(Me.PBChkVerMargemVenda)
        Me.Controls.Add(Me.ChkMargemCompra)
        Me.Controls.Add(Me.ChkMargemVenda)
        Me.Controls.Add(Me.PBChkVerPCusto)
        Me.Controls.Add(Me.PBChkVer4)
        Me.Controls.Add(Me.PBChkVer3)
        Me.Controls.Add(Me.PBChkVer2)
        Me.Controls.Add(Me.ChkPrecoCusto)
        Me.Controls.Add(Me.ChkPreco4)
        Me.Controls.Add(Me.ChkPreco3)
        Me.Controls.Add(Me.ChkPreco2)
        Me.Controls.Add(Me.LblSempreVisivel)
        Me.Controls.Add(Me.LblPreco1)
        Me.Controls.Add(Me.PBChkVer1)
        Me.Controls.Add(Me.LblMargens)
        Me.Controls.Add(Me.LblPVisiveis)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.PnlSuperiorBlack)
        Me.Controls.Add(Me.PnlSuperior)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmConfigPrecos"
        Me.Text = "FrmConfigPrecos"
        Me.PnlSuperiorBlack.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.PBChkVer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBChkVer2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBChkVer3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBChkVer4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBChkVerPCusto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBChkVerMargemVenda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBChkVerMargemCompra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGravar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGrava, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.PnlSuperior.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents PnlSuperiorBlack As Panel
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents LblCancelar As Label
    Friend WithEvents PBCancelar As PictureBox
    Friend WithEvents Panel1 As Panel
    Private WithEvents Panel11 As Panel
    Friend WithEvents LblContador As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents LblPVisiveis As Label
    Friend WithEvents LblMargens As Label
    Friend WithEvents PBChkVer1 As PictureBox
    Friend WithEvents PBChkVer2 As PictureBox
    Friend WithEvents LblPreco1 As Label
    Friend WithEvents LblSempreVisivel As Label
    Friend WithEvents PBChkVer3 As PictureBox
    Friend WithEvents PBChkVer4 As PictureBox
    Friend WithEvents PBChkVerPCusto As PictureBox
    Friend WithEvents PBChkVerMargemVenda As PictureBox
    Friend WithEvents PBChkVerMargemCompra As PictureBox
    Friend WithEvents LblIndicacao As Label
    Friend WithEvents LblTexto As Label
    Friend WithEvents PBGravar As PictureBox
    Friend WithEvents PBGrava As PictureBox
    Friend WithEvents LblGravar As Label
    Friend WithEvents Panel6 As Panel
    Friend WithEvents LblNome As Label
    Friend WithEvents LblGeral As Label
    Friend WithEvents LblConfig0 As Label
    Public WithEvents LblConfig1 As Label
    Friend WithEvents PnlBarraBotoes As Panel
    Friend WithEvents LblConfig2 As Label
    Friend WithEvents LblConfig3 As Label
    Friend WithEvents LblConfig4 As Label
    Friend WithEvents LblConfig5 As Label
    Private WithEvents PnlSuperior As Panel
    Friend WithEvents ChkPreco2 As CheckBox
    Friend WithEvents ChkPreco3 As CheckBox
    Friend WithEvents ChkPreco4 As CheckBox
    Friend WithEvents ChkPrecoCusto As CheckBox
    Friend WithEvents ChkMargemVenda As CheckBox
    Friend WithEvents ChkMargemCompra As CheckBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSCancelarVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSGuardarVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
End Class
