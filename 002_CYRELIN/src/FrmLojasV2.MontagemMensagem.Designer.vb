Partial Class FrmLojasV2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmLojasV2))
        '
        'LbbAno
        '
        Me.LbbAno.AutoSize = True
        Me.LbbAno.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbbAno.Location = New System.Drawing.Point(427, 193)
        Me.LbbAno.Name = "LbbAno"
        Me.LbbAno.Size = New System.Drawing.Size(28, 13)
        Me.LbbAno.TabIndex = 7
        Me.LbbAno.Text = "Ano"
        Me.LbbAno.Visible = False
        '
        'LblNomeLoja
        '
        Me.LblNomeLoja.AutoSize = True
        Me.LblNomeLoja.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomeLoja.Location = New System.Drawing.Point(131, 42)
        Me.LblNomeLoja.Name = "LblNomeLoja"
        Me.LblNomeLoja.Size = New System.Drawing.Size(61, 13)
        Me.LblNomeLoja.TabIndex = 6
        Me.LblNomeLoja.Text = "Nome Loja"
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(11, 42)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(45, 13)
        Me.LblCodigo.TabIndex = 5
        Me.LblCodigo.Text = "Código"
        '
        'LblIndicaCampos
        '
        Me.LblIndicaCampos.AutoSize = True
        Me.LblIndicaCampos.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIndicaCampos.Location = New System.Drawing.Point(7, 12)
        Me.LblIndicaCampos.Name = "LblIndicaCampos"
        Me.LblIndicaCampos.Size = New System.Drawing.Size(367, 17)
        Me.LblIndicaCampos.TabIndex = 3
        Me.LblIndicaCampos.Text = "Preencha os campos que se seguem para editar a empresa"
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSIP1, Me.RSIP2, Me.RSEmail1, Me.RSEmail2, Me.RSTelefone1, Me.RSTelefone2, Me.RSResponsavel1, Me.RSResponsavel2, Me.RSArmazem1, Me.RSArmazem2, Me.RSLocalizacao1, Me.RSLocalizacao2, Me.RSAno1, Me.RSNomeLoja1, Me.RSCodigo1, Me.RSAno2, Me.RSNomeLoja2, Me.RSCodigo2})
        Me.ShapeContainer3.Size = New System.Drawing.Size(556, 442)
        Me.ShapeContainer3.TabIndex = 4
        Me.ShapeContainer3.TabStop = False
        '
        'RSIP1
        '
        Me.RSIP1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSIP1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSIP1.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSIP1.CornerRadius = 5
        Me.RSIP1.Location = New System.Drawing.Point(129, 189)
        Me.RSIP1.Name = "RSIP1"
        Me.RSIP1.Size = New System.Drawing.Size(240, 31)
        '
        'RSIP2
        '
        Me.RSIP2.BackColor = System.Drawing.Color.White
        Me.RSIP2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSIP2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSIP2.CornerRadius = 5
        Me.RSIP2.Location = New System.Drawing.Point(130, 189)
        Me.RSIP2.Name = "RSIP2"
        Me.RSIP2.Size = New System.Drawing.Size(238, 30)
        Me.RSIP2.Visible = False
        '
        'RSEmail1
        '
        Me.RSEmail1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSEmail1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSEmail1.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSEmail1.CornerRadius = 5
        Me.RSEmail1.Location = New System.Drawing.Point(207, 357)
        Me.RSEmail1.Name = "RSEmail1"
        Me.RSEmail1.Size = New System.Drawing.Size(251, 33)
        '
        'RSEmail2
        '
        Me.RSEmail2.BackColor = System.Drawing.Color.White
        Me.RSEmail2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSEmail2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSEmail2.CornerRadius = 5
        Me.RSEmail2.Location = New System.Drawing.Point(208, 358)
        Me.RSEmail2.Name = "RSEmail2"
        Me.RSEmail2.Size = New System.Drawing.Size(248, 30)
        Me.RSEmail2.Visible = False
        '
        'RSTelefone1
        '
        Me.RSTelefone1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSTelefone1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSTelefone1.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSTelefone1.CornerRadius = 5
        Me.RSTelefone1.Location = New System.Drawing.Point(10, 357)
        Me.RSTelefone1.Name = "RSTelefone1"
        Me.RSTelefone1.Size = New System.Drawing.Size(186, 33)
        '
        'RSTelefone2
        '
        Me.RSTelefone2.BackColor = System.Drawing.Color.White
        Me.RSTelefone2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSTelefone2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSTelefone2.CornerRadius = 5
        Me.RSTelefone2.Location = New System.Drawing.Point(11, 359)
        Me.RSTelefone2.Name = "RSTelefone2"
        Me.RSTelefone2.Size = New System.Drawing.Size(183, 30)
        Me.RSTelefone2.Visible = False
        '
        'RSResponsavel1
        '
        Me.RSResponsavel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSResponsavel1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSResponsavel1.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSResponsavel1.CornerRadius = 5
        Me.RSResponsavel1.Location = New System.Drawing.Point(10, 290)
        Me.RSResponsavel1.Name = "RSResponsavel1"
        Me.RSResponsavel1.Size = New System.Drawing.Size(446, 32)
        '
        'RSResponsavel2
        '
        Me.RSResponsavel2.BackColor = System.Drawing.Color.White
        Me.RSResponsavel2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSResponsavel2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSResponsavel2.CornerRadius = 5
        Me.RSResponsavel2.Location = New System.Drawing.Point(12, 290)
        Me.RSResponsavel2.Name = "RSResponsavel2"
        Me.RSResponsavel2.Size = New System.Drawing.Size(442, 31)
        Me.RSResponsavel2.Visible = False
        '
        'RSArmazem1
        '
        Me.RSArmazem1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSArmazem1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSArmazem1.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSArmazem1.CornerRadius = 5
        Me.RSArmazem1.Location = New System.Drawing.Point(11, 189)
        Me.RSArmazem1.Name = "RSArmazem1"
        Me.RSArmazem1.Size = New System.Drawing.Size(112, 31)
        '
        'RSArmazem2
        '
        Me.RSArmazem2.BackColor = System.Drawing.Color.White
        Me.RSArmazem2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSArmazem2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSArmazem2.CornerRadius = 5
        Me.RSArmazem2.Location = New System.Drawing.Point(12, 189)
        Me.RSArmazem2.Name = "RSArmazem2"
        Me.RSArmazem2.Size = New System.Drawing.Size(110, 30)
        Me.RSArmazem2.Visible = False
        '
        'RSLocalizacao1
        '
        Me.RSLocalizacao1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSLocalizacao1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSLocalizacao1.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSLocalizacao1.CornerRadius = 5
        Me.RSLocalizacao1.Location = New System.Drawing.Point(10, 124)
        Me.RSLocalizacao1.Name = "RSLocalizacao1"
        Me.RSLocalizacao1.Size = New System.Drawing.Size(442, 32)
        '
        'RSLocalizacao2
        '
        Me.RSLocalizacao2.BackColor = System.Drawing.Color.White
        Me.RSLocalizacao2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSLocalizacao2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSLocalizacao2.CornerRadius = 5
        Me.RSLocalizacao2.Location = New System.Drawing.Point(11, 124)
        Me.RSLocalizacao2.Name = "RSLocalizacao2"
        Me.RSLocalizacao2.Size = New System.Drawing.Size(438, 31)
        Me.RSLocalizacao2.Visible = False
        '
        'RSAno1
        '
        Me.RSAno1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSAno1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSAno1.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSAno1.CornerRadius = 5
        Me.RSAno1.Location = New System.Drawing.Point(435, 203)
        Me.RSAno1.Name = "RSAno1"
        Me.RSAno1.Size = New System.Drawing.Size(111, 31)
        Me.RSAno1.Visible = False
        '
        'RSNomeLoja1
        '
        Me.RSNomeLoja1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSNomeLoja1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSNomeLoja1.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSNomeLoja1.CornerRadius = 5
        Me.RSNomeLoja1.Location = New System.Drawing.Point(132, 59)
        Me.RSNomeLoja1.Name = "RSNomeLoja1"
        Me.RSNomeLoja1.Size = New System.Drawing.Size(319, 32)
        '
        'RSCodigo1
        '
        Me.RSCodigo1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSCodigo1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSCodigo1.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSCodigo1.CornerRadius = 5
        Me.RSCodigo1.Location = New System.Drawing.Point(14, 60)
        Me.RSCodigo1.Name = "RSCodigo1"
        Me.RSCodigo1.Size = New System.Drawing.Size(111, 32)
        '
        'RSAno2
        '
        Me.RSAno2.BackColor = System.Drawing.Color.White
        Me.RSAno2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSAno2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSAno2.CornerRadius = 5
        Me.RSAno2.Location = New System.Drawing.Point(420, 207)
        Me.RSAno2.Name = "RSAno2"
        Me.RSAno2.Size = New System.Drawing.Size(110, 30)
        Me.RSAno2.Visible = False
        '
        'RSNomeLoja2
        '
        Me.RSNomeLoja2.BackColor = System.Drawing.Color.White
        Me.RSNomeLoja2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSNomeLoja2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSNomeLoja2.CornerRadius = 5
        Me.RSNomeLoja2.Location = New System.Drawing.Point(133, 59)
        Me.RSNomeLoja2.Name = "RSNomeLoja2"
        Me.RSNomeLoja2.Size = New System.Drawing.Size(317, 31)
        Me.RSNomeLoja2.Visible = False
        '
        'RSCodigo2
        '
        Me.RSCodigo2.BackColor = System.Drawing.Color.White
        Me.RSCodigo2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSCodigo2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSCodigo2.CornerRadius = 5
        Me.RSCodigo2.Location = New System.Drawing.Point(14, 60)
        Me.RSCodigo2.Name = "RSCodigo2"
        Me.RSCodigo2.Size = New System.Drawing.Size(109, 31)
        Me.RSCodigo2.Visible = False
        '
        'PnlSuperiorFamilia
        '
        Me.PnlSuperiorFamilia.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.PnlSuperiorFamilia.Controls.Add(Me.PBCancela)
        Me.PnlSuperiorFamilia.Controls.Add(Me.LblCancela)
        Me.PnlSuperiorFamilia.Controls.Add(Me.Panel7)
        Me.PnlSuperiorFamilia.Controls.Add(Me.LblGravar)
        Me.PnlSuperiorFamilia.Controls.Add(Me.PBGrava)
        Me.PnlSuperiorFamilia.Controls.Add(Me.LblLojasEsq)
        Me.PnlSuperiorFamilia.Controls.Add(Me.ShapeContainer1)
        Me.PnlSuperiorFamilia.Controls.Add(Me.PictureBox3)
        Me.PnlSuperiorFamilia.Controls.Add(Me.PictureBox1)
        Me.PnlSuperiorFamilia.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperiorFamilia.Location = New System.Drawing.Point(0, 0)
        Me.PnlSuperiorFamilia.Name = "PnlSuperiorFamilia"
        Me.PnlSuperiorFamilia.Size = New System.Drawing.Size(556, 59)
        Me.PnlSuperiorFamilia.TabIndex = 162
        '
        'PBCancela
        '
        Me.PBCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBCancela.BackColor = System.Drawing.Color.White
        Me.PBCancela.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBCancela.ErrorImage = Nothing
        Me.PBCancela.Image = My.Resources.Resources.cancelar_12x12
        Me.PBCancela.Location = New System.Drawing.Point(344, 18)
        Me.PBCancela.Name = "PBCancela"
        Me.PBCancela.Size = New System.Drawing.Size(20, 20)
        Me.PBCancela.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBCancela.TabIndex = 203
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
        Me.LblCancela.Location = New System.Drawing.Point(367, 18)
        Me.LblCancela.Name = "LblCancela"
        Me.LblCancela.Size = New System.Drawing.Size(70, 19)
        Me.LblCancela.TabIndex = 110
        Me.LblCancela.Text = "CANCELAR"
        Me.LblCancela.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblCancela.Visible = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel7.Location = New System.Drawing.Point(542, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(14, 59)
        Me.Panel7.TabIndex = 177
        '
        'LblGravar
        '
        Me.LblGravar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblGravar.BackColor = System.Drawing.Color.White
        Me.LblGravar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblGravar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblGravar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.LblGravar.Location = New System.Drawing.Point(477, 17)
        Me.LblGravar.Name = "LblGravar"
        Me.LblGravar.Size = New System.Drawing.Size(53, 19)
        Me.LblGravar.TabIndex = 109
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
        Me.PBGrava.Location = New System.Drawing.Point(454, 18)
        Me.PBGrava.Name = "PBGrava"
        Me.PBGrava.Size = New System.Drawing.Size(20, 20)
        Me.PBGrava.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBGrava.TabIndex = 171
        Me.PBGrava.TabStop = False
        Me.PBGrava.Visible = False
        '
        'LblLojasEsq
        '
        Me.LblLojasEsq.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.LblLojasEsq.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLojasEsq.ForeColor = System.Drawing.Color.White
        Me.LblLojasEsq.Location = New System.Drawing.Point(6, 15)
        Me.LblLojasEsq.Name = "LblLojasEsq"
        Me.LblLojasEsq.Size = New System.Drawing.Size(218, 30)
        Me.LblLojasEsq.TabIndex = 100
        Me.LblLojasEsq.Text = "Loja"
        Me.LblLojasEsq.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSCancelar, Me.RSGravar})
        Me.ShapeContainer1.Size = New System.Drawing.Size(556, 59)
        Me.ShapeContainer1.TabIndex = 101
        Me.ShapeContainer1.TabStop = False
        '
        'RSCancelar
        '
        Me.RSCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSCancelar.BackColor = System.Drawing.Color.White
        Me.RSCancelar.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSCancelar.BorderColor = System.Drawing.Color.White
        Me.RSCancelar.CornerRadius = 4
        Me.RSCancelar.Location = New System.Drawing.Point(341, 9)
        Me.RSCancelar.Name = "RSCancelar"
        Me.RSCancelar.Size = New System.Drawing.Size(98, 35)
        Me.RSCancelar.Visible = False
        '
        'RSGravar
        '
        Me.RSGravar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSGravar.BackColor = System.Drawing.Color.White
        Me.RSGravar.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSGravar.BorderColor = System.Drawing.Color.White
        Me.RSGravar.CornerRadius = 4
        Me.RSGravar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RSGravar.Location = New System.Drawing.Point(446, 9)
        Me.RSGravar.Name = "RSGravar"
        Me.RSGravar.Size = New System.Drawing.Size(90, 35)
        Me.RSGravar.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Location = New System.Drawing.Point(446, 9)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(90, 35)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox3.TabIndex = 207
        Me.PictureBox3.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Location = New System.Drawing.Point(341, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(98, 35)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 208
        Me.PictureBox1.TabStop = False
        '
        'TTInfo
        '
        Me.TTInfo.ForeColor = System.Drawing.Color.DarkRed
        Me.TTInfo.IsBalloon = True
        Me.TTInfo.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.TTInfo.ToolTipTitle = "TESTES"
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
        Me.PnlMsg.Location = New System.Drawing.Point(423, 206)
        Me.PnlMsg.Name = "PnlMsg"
        Me.PnlMsg.Size = New System.Drawing.Size(403, 188)
        Me.PnlMsg.TabIndex = 168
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
        Me.BtnSim.Image = CType(resources.GetObject("BtnSim.Image"), System.Drawing.Image)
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
        Me.ShapeContainer22.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape3, Me.RSBorderForm, Me.RectangleShape2})
        Me.ShapeContainer22.Size = New System.Drawing.Size(403, 188)
        Me.ShapeContainer22.TabIndex = 209
        Me.ShapeContainer22.TabStop = False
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
        Me.RSBorderForm.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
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
        'FrmLojasV2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1200, 600)
        Me.Controls.Add(Me.PnlMsg)
        Me.Controls.Add(Me.PnlDireito)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.PnlEsqPrincipal)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.PnlSuperiorBlack)
        Me.Controls.Add(Me.PnlSuperior)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmLojasV2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmLojasV2"
        Me.PnlSuperior.ResumeLayout(False)
        Me.PnlSuperiorBlack.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEsqPrincipal.ResumeLayout(False)
        Me.PnlEsquerdo.ResumeLayout(False)
        Me.PnlEsqDir2.ResumeLayout(False)
        Me.PnlEsqDir.ResumeLayout(False)
        CType(Me.PictureBoxDireita, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxEsquerda, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEmpresas.ResumeLayout(False)
        Me.pnlPrincipal.ResumeLayout(False)
        Me.PnlEmp18.ResumeLayout(False)
        Me.PnlEmp18.PerformLayout()
        CType(Me.PBDelEmp18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEmp16.ResumeLayout(False)
        Me.PnlEmp16.PerformLayout()
        CType(Me.PBDelEmp16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEmp17.ResumeLayout(False)
        Me.PnlEmp17.PerformLayout()
        CType(Me.PBDelEmp17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEmp15.ResumeLayout(False)
        Me.PnlEmp15.PerformLayout()
        CType(Me.PBDelEmp15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEmp14.ResumeLayout(False)
        Me.PnlEmp14.PerformLayout()
        CType(Me.PBDelEmp14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEmp13.ResumeLayout(False)
        Me.PnlEmp13.PerformLayout()
        CType(Me.PBDelEmp13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEmp12.ResumeLayout(False)
        Me.PnlEmp12.PerformLayout()
        CType(Me.PBDelEmp12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEmp10.ResumeLayout(False)
        Me.PnlEmp10.PerformLayout()
        CType(Me.PBDelEmp10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEmp11.ResumeLayout(False)
        Me.PnlEmp11.PerformLayout()
        CType(Me.PBDelEmp11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEmp9.ResumeLayout(False)
        Me.PnlEmp9.PerformLayout()
        CType(Me.PBDelEmp9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEmp8.ResumeLayout(False)
        Me.PnlEmp8.PerformLayout()
        CType(Me.PBDelEmp8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEmp7.ResumeLayout(False)
        Me.PnlEmp7.PerformLayout()
        CType(Me.PBDelEmp7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEmp6.ResumeLayout(False)
        Me.PnlEmp6.PerformLayout()
        CType(Me.PBDelEmp6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEmp4.ResumeLayout(False)
        Me.PnlEmp4.PerformLayout()
        CType(Me.PBDelEmp4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEmp5.ResumeLayout(False)
        Me.PnlEmp5.PerformLayout()
        CType(Me.PBDelEmp5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEmp3.ResumeLayout(False)
        Me.PnlEmp3.PerformLayout()
        CType(Me.PBDelEmp3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEmp2.ResumeLayout(False)
        Me.PnlEmp2.PerformLayout()
        CType(Me.PBDelEmp2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEmp1.ResumeLayout(False)
        Me.PnlEmp1.PerformLayout()
        CType(Me.PBDelEmp1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVLojas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.PBGravarBranco, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PBGrelhaRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBListaRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBLista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGrelha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBarra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBApagarPesquisa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGravarVermelho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.PnlDireito.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.PnlSuperiorFamilia.ResumeLayout(False)
        CType(Me.PBCancela, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGrava, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlMsg.ResumeLayout(False)
        CType(Me.PBClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBNao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
