Partial Class FrmLojasV2
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmLojasV2))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ShapeContainer7.Size = New System.Drawing.Size(270, 97)
        Me.ShapeContainer7.TabIndex = 106
        Me.ShapeContainer7.TabStop = False
        Me.RSPnl4.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.RSPnl4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSPnl4.BorderColor = System.Drawing.Color.Red
        Me.RSPnl4.CornerRadius = 5
        Me.RSPnl4.Location = New System.Drawing.Point(7, 4)
        Me.RSPnl4.Name = "RSPnl4"
        Me.RSPnl4.Size = New System.Drawing.Size(256, 89)
        Me.RSPnl4.Visible = False
        '
        'PnlEmp5
        '
        Me.PnlEmp5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PnlEmp5.BackgroundImage = CType(resources.GetObject("PnlEmp5.BackgroundImage"), System.Drawing.Image)
        Me.PnlEmp5.Controls.Add(Me.LblLocEmpresa5)
        Me.PnlEmp5.Controls.Add(Me.LblLocEmp5)
        Me.PnlEmp5.Controls.Add(Me.LblCodEmpresa5)
        Me.PnlEmp5.Controls.Add(Me.LblCodEmp5)
        Me.PnlEmp5.Controls.Add(Me.LblNomeEmpresa5)
        Me.PnlEmp5.Controls.Add(Me.PBDelEmp5)
        Me.PnlEmp5.Controls.Add(Me.ShapeContainer8)
        Me.PnlEmp5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PnlEmp5.Location = New System.Drawing.Point(114, 240)
        Me.PnlEmp5.Name = "PnlEmp5"
        Me.PnlEmp5.Size = New System.Drawing.Size(270, 97)
        Me.PnlEmp5.TabIndex = 17
        Me.PnlEmp5.Visible = False
        '
        'LblLocEmpresa5
        '
        Me.LblLocEmpresa5.BackColor = System.Drawing.Color.White
        Me.LblLocEmpresa5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLocEmpresa5.Location = New System.Drawing.Point(88, 67)
        Me.LblLocEmpresa5.Name = "LblLocEmpresa5"
        Me.LblLocEmpresa5.Size = New System.Drawing.Size(80, 20)
        Me.LblLocEmpresa5.TabIndex = 174
        Me.LblLocEmpresa5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblLocEmp5
        '
        Me.LblLocEmp5.AutoSize = True
        Me.LblLocEmp5.BackColor = System.Drawing.Color.White
        Me.LblLocEmp5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLocEmp5.Location = New System.Drawing.Point(17, 69)
        Me.LblLocEmp5.Name = "LblLocEmp5"
        Me.LblLocEmp5.Size = New System.Drawing.Size(68, 15)
        Me.LblLocEmp5.TabIndex = 173
        Me.LblLocEmp5.Text = "Localização"
        '
        'LblCodEmpresa5
        '
        Me.LblCodEmpresa5.BackColor = System.Drawing.Color.White
        Me.LblCodEmpresa5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmpresa5.Location = New System.Drawing.Point(70, 44)
        Me.LblCodEmpresa5.Name = "LblCodEmpresa5"
        Me.LblCodEmpresa5.Size = New System.Drawing.Size(80, 20)
        Me.LblCodEmpresa5.TabIndex = 105
        Me.LblCodEmpresa5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCodEmp5
        '
        Me.LblCodEmp5.AutoSize = True
        Me.LblCodEmp5.BackColor = System.Drawing.Color.White
        Me.LblCodEmp5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmp5.Location = New System.Drawing.Point(18, 46)
        Me.LblCodEmp5.Name = "LblCodEmp5"
        Me.LblCodEmp5.Size = New System.Drawing.Size(46, 15)
        Me.LblCodEmp5.TabIndex = 104
        Me.LblCodEmp5.Text = "Código"
        '
        'LblNomeEmpresa5
        '
        Me.LblNomeEmpresa5.BackColor = System.Drawing.Color.White
        Me.LblNomeEmpresa5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomeEmpresa5.Location = New System.Drawing.Point(18, 20)
        Me.LblNomeEmpresa5.Name = "LblNomeEmpresa5"
        Me.LblNomeEmpresa5.Size = New System.Drawing.Size(205, 19)
        Me.LblNomeEmpresa5.TabIndex = 103
        Me.LblNomeEmpresa5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBDelEmp5
        '
        Me.PBDelEmp5.BackColor = System.Drawing.Color.White
        Me.PBDelEmp5.BackgroundImage = CType(resources.GetObject("PBDelEmp5.BackgroundImage"), System.Drawing.Image)
        Me.PBDelEmp5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBDelEmp5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDelEmp5.ErrorImage = Nothing
        Me.PBDelEmp5.Location = New System.Drawing.Point(230, 6)
        Me.PBDelEmp5.Name = "PBDelEmp5"
        Me.PBDelEmp5.Size = New System.Drawing.Size(27, 27)
        Me.PBDelEmp5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDelEmp5.TabIndex = 102
        Me.PBDelEmp5.TabStop = False
        '
        'ShapeContainer8
        '
        Me.ShapeContainer8.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer8.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer8.Name = "ShapeContainer8"
        Me.ShapeContainer8.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSPnl5})
        Me.ShapeContainer8.Size = New System.Drawing.Size(270, 97)
        Me.ShapeContainer8.TabIndex = 106
        Me.ShapeContainer8.TabStop = False
        '
        'RSPnl5
        '
        Me.RSPnl5.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.RSPnl5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSPnl5.BorderColor = System.Drawing.Color.Red
        Me.RSPnl5.CornerRadius = 5
        Me.RSPnl5.Location = New System.Drawing.Point(7, 4)
        Me.RSPnl5.Name = "RSPnl5"
        Me.RSPnl5.Size = New System.Drawing.Size(256, 89)
        Me.RSPnl5.Visible = False
        '
        'PnlEmp3
        '
        Me.PnlEmp3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PnlEmp3.BackgroundImage = CType(resources.GetObject("PnlEmp3.BackgroundImage"), System.Drawing.Image)
        Me.PnlEmp3.Controls.Add(Me.LblLocEmpresa3)
        Me.PnlEmp3.Controls.Add(Me.LblLocEmp3)
        Me.PnlEmp3.Controls.Add(Me.LblCodEmpresa3)
        Me.PnlEmp3.Controls.Add(Me.LblCodEmp3)
        Me.PnlEmp3.Controls.Add(Me.LblNomeEmpresa3)
        Me.PnlEmp3.Controls.Add(Me.PBDelEmp3)
        Me.PnlEmp3.Controls.Add(Me.ShapeContainer6)
        Me.PnlEmp3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PnlEmp3.Location = New System.Drawing.Point(114, 127)
        Me.PnlEmp3.Name = "PnlEmp3"
        Me.PnlEmp3.Size = New System.Drawing.Size(270, 97)
        Me.PnlEmp3.TabIndex = 17
        Me.PnlEmp3.Visible = False
        '
        'LblLocEmpresa3
        '
        Me.LblLocEmpresa3.BackColor = System.Drawing.Color.White
        Me.LblLocEmpresa3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLocEmpresa3.Location = New System.Drawing.Point(90, 67)
        Me.LblLocEmpresa3.Name = "LblLocEmpresa3"
        Me.LblLocEmpresa3.Size = New System.Drawing.Size(80, 20)
        Me.LblLocEmpresa3.TabIndex = 172
        Me.LblLocEmpresa3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblLocEmp3
        '
        Me.LblLocEmp3.AutoSize = True
        Me.LblLocEmp3.BackColor = System.Drawing.Color.White
        Me.LblLocEmp3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLocEmp3.Location = New System.Drawing.Point(18, 70)
        Me.LblLocEmp3.Name = "LblLocEmp3"
        Me.LblLocEmp3.Size = New System.Drawing.Size(68, 15)
        Me.LblLocEmp3.TabIndex = 171
        Me.LblLocEmp3.Text = "Localização"
        '
        'LblCodEmpresa3
        '
        Me.LblCodEmpresa3.BackColor = System.Drawing.Color.White
        Me.LblCodEmpresa3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmpresa3.Location = New System.Drawing.Point(70, 45)
        Me.LblCodEmpresa3.Name = "LblCodEmpresa3"
        Me.LblCodEmpresa3.Size = New System.Drawing.Size(80, 20)
        Me.LblCodEmpresa3.TabIndex = 105
        Me.LblCodEmpresa3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCodEmp3
        '
        Me.LblCodEmp3.AutoSize = True
        Me.LblCodEmp3.BackColor = System.Drawing.Color.White
        Me.LblCodEmp3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmp3.Location = New System.Drawing.Point(18, 47)
        Me.LblCodEmp3.Name = "LblCodEmp3"
        Me.LblCodEmp3.Size = New System.Drawing.Size(46, 15)
        Me.LblCodEmp3.TabIndex = 104
        Me.LblCodEmp3.Text = "Código"
        '
        'LblNomeEmpresa3
        '
        Me.LblNomeEmpresa3.BackColor = System.Drawing.Color.White
        Me.LblNomeEmpresa3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomeEmpresa3.Location = New System.Drawing.Point(18, 19)
        Me.LblNomeEmpresa3.Name = "LblNomeEmpresa3"
        Me.LblNomeEmpresa3.Size = New System.Drawing.Size(205, 19)
        Me.LblNomeEmpresa3.TabIndex = 103
        Me.LblNomeEmpresa3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBDelEmp3
        '
        Me.PBDelEmp3.BackColor = System.Drawing.Color.White
        Me.PBDelEmp3.BackgroundImage = CType(resources.GetObject("PBDelEmp3.BackgroundImage"), System.Drawing.Image)
        Me.PBDelEmp3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBDelEmp3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDelEmp3.ErrorImage = Nothing
        Me.PBDelEmp3.Location = New System.Drawing.Point(230, 8)
        Me.PBDelEmp3.Name = "PBDelEmp3"
        Me.PBDelEmp3.Size = New System.Drawing.Size(27, 27)
        Me.PBDelEmp3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDelEmp3.TabIndex = 102
        Me.PBDelEmp3.TabStop = False
        '
        'ShapeContainer6
        '
        Me.ShapeContainer6.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer6.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer6.Name = "ShapeContainer6"
        Me.ShapeContainer6.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSPnl3})
        Me.ShapeContainer6.Size = New System.Drawing.Size(270, 97)
        Me.ShapeContainer6.TabIndex = 106
        Me.ShapeContainer6.TabStop = False
        '
        'RSPnl3
        '
        Me.RSPnl3.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.RSPnl3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSPnl3.BorderColor = System.Drawing.Color.Red
        Me.RSPnl3.CornerRadius = 5
        Me.RSPnl3.Location = New System.Drawing.Point(7, 4)
        Me.RSPnl3.Name = "RSPnl3"
        Me.RSPnl3.Size = New System.Drawing.Size(256, 89)
        Me.RSPnl3.Visible = False
        '
        'PnlEmp2
        '
        Me.PnlEmp2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PnlEmp2.BackgroundImage = CType(resources.GetObject("PnlEmp2.BackgroundImage"), System.Drawing.Image)
        Me.PnlEmp2.Controls.Add(Me.LblLocEmpresa2)
        Me.PnlEmp2.Controls.Add(Me.LblLocEmp2)
        Me.PnlEmp2.Controls.Add(Me.LblCodEmpresa2)
        Me.PnlEmp2.Controls.Add(Me.LblCodEmp2)
        Me.PnlEmp2.Controls.Add(Me.LblNomeEmpresa2)
        Me.PnlEmp2.Controls.Add(Me.PBDelEmp2)
        Me.PnlEmp2.Controls.Add(Me.ShapeContainer5)
        Me.PnlEmp2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PnlEmp2.Location = New System.Drawing.Point(409, 15)
        Me.PnlEmp2.Name = "PnlEmp2"
        Me.PnlEmp2.Size = New System.Drawing.Size(270, 97)
        Me.PnlEmp2.TabIndex = 17
        Me.PnlEmp2.Visible = False
        '
        'LblLocEmpresa2
        '
        Me.LblLocEmpresa2.BackColor = System.Drawing.Color.White
        Me.LblLocEmpresa2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLocEmpresa2.Location = New System.Drawing.Point(88, 68)
        Me.LblLocEmpresa2.Name = "LblLocEmpresa2"
        Me.LblLocEmpresa2.Size = New System.Drawing.Size(80, 20)
        Me.LblLocEmpresa2.TabIndex = 171
        Me.LblLocEmpresa2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblLocEmp2
        '
        Me.LblLocEmp2.AutoSize = True
        Me.LblLocEmp2.BackColor = System.Drawing.Color.White
        Me.LblLocEmp2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLocEmp2.Location = New System.Drawing.Point(18, 70)
        Me.LblLocEmp2.Name = "LblLocEmp2"
        Me.LblLocEmp2.Size = New System.Drawing.Size(68, 15)
        Me.LblLocEmp2.TabIndex = 171
        Me.LblLocEmp2.Text = "Localização"
        '
        'LblCodEmpresa2
        '
        Me.LblCodEmpresa2.BackColor = System.Drawing.Color.White
        Me.LblCodEmpresa2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmpresa2.Location = New System.Drawing.Point(70, 45)
        Me.LblCodEmpresa2.Name = "LblCodEmpresa2"
        Me.LblCodEmpresa2.Size = New System.Drawing.Size(80, 20)
        Me.LblCodEmpresa2.TabIndex = 105
        Me.LblCodEmpresa2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCodEmp2
        '
        Me.LblCodEmp2.AutoSize = True
        Me.LblCodEmp2.BackColor = System.Drawing.Color.White
        Me.LblCodEmp2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmp2.Location = New System.Drawing.Point(18, 47)
        Me.LblCodEmp2.Name = "LblCodEmp2"
        Me.LblCodEmp2.Size = New System.Drawing.Size(46, 15)
        Me.LblCodEmp2.TabIndex = 104
        Me.LblCodEmp2.Text = "Código"
        '
        'LblNomeEmpresa2
        '
        Me.LblNomeEmpresa2.BackColor = System.Drawing.Color.White
        Me.LblNomeEmpresa2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomeEmpresa2.Location = New System.Drawing.Point(18, 19)
        Me.LblNomeEmpresa2.Name = "LblNomeEmpresa2"
        Me.LblNomeEmpresa2.Size = New System.Drawing.Size(205, 19)
        Me.LblNomeEmpresa2.TabIndex = 103
        Me.LblNomeEmpresa2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBDelEmp2
        '
        Me.PBDelEmp2.BackColor = System.Drawing.Color.White
        Me.PBDelEmp2.BackgroundImage = CType(resources.GetObject("PBDelEmp2.BackgroundImage"), System.Drawing.Image)
        Me.PBDelEmp2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBDelEmp2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDelEmp2.ErrorImage = Nothing
        Me.PBDelEmp2.Location = New System.Drawing.Point(231, 7)
        Me.PBDelEmp2.Name = "PBDelEmp2"
        Me.PBDelEmp2.Size = New System.Drawing.Size(27, 27)
        Me.PBDelEmp2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDelEmp2.TabIndex = 102
        Me.PBDelEmp2.TabStop = False
        '
        'ShapeContainer5
        '
        Me.ShapeContainer5.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer5.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSPnl2})
        Me.ShapeContainer5.Size = New System.Drawing.Size(270, 97)
        Me.ShapeContainer5.TabIndex = 106
        Me.ShapeContainer5.TabStop = False
        '
        'RSPnl2
        '
        Me.RSPnl2.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.RSPnl2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSPnl2.BorderColor = System.Drawing.Color.Red
        Me.RSPnl2.CornerRadius = 5
        Me.RSPnl2.Location = New System.Drawing.Point(7, 4)
        Me.RSPnl2.Name = "RSPnl2"
        Me.RSPnl2.Size = New System.Drawing.Size(256, 89)
        Me.RSPnl2.Visible = False
        '
        'PnlEmp1
        '
        Me.PnlEmp1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PnlEmp1.BackgroundImage = CType(resources.GetObject("PnlEmp1.BackgroundImage"), System.Drawing.Image)
        Me.PnlEmp1.Controls.Add(Me.LblLocEmpresa1)
        Me.PnlEmp1.Controls.Add(Me.LblLocEmp1)
        Me.PnlEmp1.Controls.Add(Me.LblCodEmpresa1)
        Me.PnlEmp1.Controls.Add(Me.LblCodEmp1)
        Me.PnlEmp1.Controls.Add(Me.LblNomeEmpresa)
        Me.PnlEmp1.Controls.Add(Me.PBDelEmp1)
        Me.PnlEmp1.Controls.Add(Me.ShapeContainer4)
        Me.PnlEmp1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PnlEmp1.Location = New System.Drawing.Point(114, 15)
        Me.PnlEmp1.Name = "PnlEmp1"
        Me.PnlEmp1.Size = New System.Drawing.Size(270, 97)
        Me.PnlEmp1.TabIndex = 16
        Me.PnlEmp1.Visible = False
        '
        'LblLocEmpresa1
        '
        Me.LblLocEmpresa1.BackColor = System.Drawing.Color.White
        Me.LblLocEmpresa1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLocEmpresa1.Location = New System.Drawing.Point(91, 67)
        Me.LblLocEmpresa1.Name = "LblLocEmpresa1"
        Me.LblLocEmpresa1.Size = New System.Drawing.Size(80, 20)
        Me.LblLocEmpresa1.TabIndex = 168
        Me.LblLocEmpresa1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblLocEmp1
        '
        Me.LblLocEmp1.AutoSize = True
        Me.LblLocEmp1.BackColor = System.Drawing.Color.White
        Me.LblLocEmp1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLocEmp1.Location = New System.Drawing.Point(17, 70)
        Me.LblLocEmp1.Name = "LblLocEmp1"
        Me.LblLocEmp1.Size = New System.Drawing.Size(68, 15)
        Me.LblLocEmp1.TabIndex = 103
        Me.LblLocEmp1.Text = "Localização"
        '
        'LblCodEmpresa1
        '
        Me.LblCodEmpresa1.BackColor = System.Drawing.Color.White
        Me.LblCodEmpresa1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmpresa1.Location = New System.Drawing.Point(70, 45)
        Me.LblCodEmpresa1.Name = "LblCodEmpresa1"
        Me.LblCodEmpresa1.Size = New System.Drawing.Size(80, 20)
        Me.LblCodEmpresa1.TabIndex = 101
        Me.LblCodEmpresa1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCodEmp1
        '
        Me.LblCodEmp1.AutoSize = True
        Me.LblCodEmp1.BackColor = System.Drawing.Color.White
        Me.LblCodEmp1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmp1.Location = New System.Drawing.Point(17, 47)
        Me.LblCodEmp1.Name = "LblCodEmp1"
        Me.LblCodEmp1.Size = New System.Drawing.Size(46, 15)
        Me.LblCodEmp1.TabIndex = 100
        Me.LblCodEmp1.Text = "Código"
        '
        'LblNomeEmpresa
        '
        Me.LblNomeEmpresa.BackColor = System.Drawing.Color.White
        Me.LblNomeEmpresa.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomeEmpresa.Location = New System.Drawing.Point(18, 17)
        Me.LblNomeEmpresa.Name = "LblNomeEmpresa"
        Me.LblNomeEmpresa.Size = New System.Drawing.Size(205, 19)
        Me.LblNomeEmpresa.TabIndex = 99
        Me.LblNomeEmpresa.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBDelEmp1
        '
        Me.PBDelEmp1.BackColor = System.Drawing.Color.White
        Me.PBDelEmp1.BackgroundImage = My.Resources.Resources.eliminar_12x12_white
        Me.PBDelEmp1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBDelEmp1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDelEmp1.ErrorImage = Nothing
        Me.PBDelEmp1.Location = New System.Drawing.Point(230, 8)
        Me.PBDelEmp1.Name = "PBDelEmp1"
        Me.PBDelEmp1.Size = New System.Drawing.Size(27, 27)
        Me.PBDelEmp1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDelEmp1.TabIndex = 98
        Me.PBDelEmp1.TabStop = False
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSPnl1})
        Me.ShapeContainer4.Size = New System.Drawing.Size(270, 97)
        Me.ShapeContainer4.TabIndex = 102
        Me.ShapeContainer4.TabStop = False
        '
        'RSPnl1
        '
        Me.RSPnl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.RSPnl1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSPnl1.BorderColor = System.Drawing.Color.Red
        Me.RSPnl1.CornerRadius = 5
        Me.RSPnl1.Location = New System.Drawing.Point(6, 4)
        Me.RSPnl1.Name = "RSPnl1"
        Me.RSPnl1.Size = New System.Drawing.Size(256, 89)
        Me.RSPnl1.Visible = False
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
        Me.DGVLojas.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGVLojas.BackgroundColor = System.Drawing.Color.White
        Me.DGVLojas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVLojas.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVLojas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGVLojas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVLojas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Posto, Me.NomePosto, Me.Localizacao, Me.Column1, Me.CodEmpresa, Me.IP})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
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
        Me.DGVLojas.Size = New System.Drawing.Size(600, 390)
        Me.DGVLojas.TabIndex = 166
        Me.DGVLojas.TabStop = False
        '
        'Posto
        '
        Me.Posto.DataPropertyName = "Posto"
        Me.Posto.FillWeight = 60.27649!
        Me.Posto.HeaderText = "Posto"
        Me.Posto.Name = "Posto"
        '
        'NomePosto
        '
        Me.NomePosto.DataPropertyName = "NomePosto"
        Me.NomePosto.FillWeight = 140.2887!
        Me.NomePosto.HeaderText = "Descrição"
        Me.NomePosto.Name = "NomePosto"
        '
        'Localizacao
        '
        Me.Localizacao.DataPropertyName = "Localizacao"
        Me.Localizacao.FillWeight = 148.0439!
        Me.Localizacao.HeaderText = "Localização"
        Me.Localizacao.Name = "Localizacao"
        '
        'Column1
        '
        Me.Column1.FillWeight = 39.39086!
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Image = My.Resources.Resources.eliminar_12x12_Dark
        Me.Column1.Name = "Column1"
        '
        'CodEmpresa
        '
        Me.CodEmpresa.DataPropertyName = "CodEmpresa"
        Me.CodEmpresa.HeaderText = "CodEmpresa"
        Me.CodEmpresa.Name = "CodEmpresa"
        Me.CodEmpresa.Visible = False
        '
        'IP
        '
        Me.IP.DataPropertyName = "IP"
        Me.IP.HeaderText = "IP"
        Me.IP.Name = "IP"
        Me.IP.Visible = False
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel11.Controls.Add(Me.LblContador)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel11.Location = New System.Drawing.Point(0, 477)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(600, 24)
        Me.Panel11.TabIndex = 162
        '
        'LblContador
        '
        Me.LblContador.AutoSize = True
        Me.LblContador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblContador.Location = New System.Drawing.Point(6, 3)
        Me.LblContador.Name = "LblContador"
        Me.LblContador.Size = New System.Drawing.Size(0, 15)
        Me.LblContador.TabIndex = 1
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Controls.Add(Me.LblTexto)
        Me.Panel6.Controls.Add(Me.LblNovo)
        Me.Panel6.Controls.Add(Me.PBGravarBranco)
        Me.Panel6.Controls.Add(Me.Panel1)
        Me.Panel6.Controls.Add(Me.PBApagarPesquisa)
        Me.Panel6.Controls.Add(Me.PictureBox2)
        Me.Panel6.Controls.Add(Me.TxtProcurar)
        Me.Panel6.Controls.Add(Me.LblIndicacao)
        Me.Panel6.Controls.Add(Me.ShapeContainer2)
        Me.Panel6.Controls.Add(Me.PBGravarVermelho)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(600, 87)
        Me.Panel6.TabIndex = 160
        '
        'LblTexto
        '
        Me.LblTexto.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTexto.Location = New System.Drawing.Point(6, 8)
        Me.LblTexto.Name = "LblTexto"
        Me.LblTexto.Size = New System.Drawing.Size(265, 18)
        Me.LblTexto.TabIndex = 0
        Me.LblTexto.Text = "Lista de Lojas"
        '
        'LblNovo
        '
        Me.LblNovo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblNovo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNovo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.LblNovo.Location = New System.Drawing.Point(528, 14)
        Me.LblNovo.Name = "LblNovo"
        Me.LblNovo.Size = New System.Drawing.Size(49, 19)
        Me.LblNovo.TabIndex = 164
        Me.LblNovo.Text = "NOVO"
        Me.LblNovo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBGravarBranco
        '
        Me.PBGravarBranco.BackgroundImage = My.Resources.Resources.Novo_Registo_Branco
        Me.PBGravarBranco.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBGravarBranco.Location = New System.Drawing.Point(496, 6)
        Me.PBGravarBranco.Name = "PBGravarBranco"
        Me.PBGravarBranco.Size = New System.Drawing.Size(86, 39)
        Me.PBGravarBranco.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBGravarBranco.TabIndex = 163
        Me.PBGravarBranco.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LblCLocalizacao)
        Me.Panel1.Controls.Add(Me.PBGrelhaRed)
        Me.Panel1.Controls.Add(Me.PBListaRed)
        Me.Panel1.Controls.Add(Me.PBDelete)
        Me.Panel1.Controls.Add(Me.PBLista)
        Me.Panel1.Controls.Add(Me.PBGrelha)
        Me.Panel1.Controls.Add(Me.LBLCDescricao)
        Me.Panel1.Controls.Add(Me.LblCCodigo)
        Me.Panel1.Controls.Add(Me.PBBarra)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 59)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(600, 28)
        Me.Panel1.TabIndex = 162
        '
        'LblCLocalizacao
        '
        Me.LblCLocalizacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCLocalizacao.Location = New System.Drawing.Point(323, 5)
        Me.LblCLocalizacao.Name = "LblCLocalizacao"
        Me.LblCLocalizacao.Size = New System.Drawing.Size(96, 19)
        Me.LblCLocalizacao.TabIndex = 103
        Me.LblCLocalizacao.Text = "Localização"
        Me.LblCLocalizacao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBGrelhaRed
        '
        Me.PBGrelhaRed.BackColor = System.Drawing.Color.White
        Me.PBGrelhaRed.Cursor = System.Windows.Forms.Cursors.Default
        Me.PBGrelhaRed.ErrorImage = Nothing
        Me.PBGrelhaRed.Image = CType(resources.GetObject("PBGrelhaRed.Image"), System.Drawing.Image)
        Me.PBGrelhaRed.Location = New System.Drawing.Point(502, 0)
        Me.PBGrelhaRed.Name = "PBGrelhaRed"
        Me.PBGrelhaRed.Size = New System.Drawing.Size(27, 27)
        Me.PBGrelhaRed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBGrelhaRed.TabIndex = 101
        Me.PBGrelhaRed.TabStop = False
        Me.PBGrelhaRed.Visible = False
        '
        'PBListaRed
        '
        Me.PBListaRed.BackColor = System.Drawing.Color.White
        Me.PBListaRed.Cursor = System.Windows.Forms.Cursors.Default
        Me.PBListaRed.ErrorImage = Nothing
        Me.PBListaRed.Image = CType(resources.GetObject("PBListaRed.Image"), System.Drawing.Image)
        Me.PBListaRed.Location = New System.Drawing.Point(469, 0)
        Me.PBListaRed.Name = "PBListaRed"
        Me.PBListaRed.Size = New System.Drawing.Size(27, 27)
        Me.PBListaRed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBListaRed.TabIndex = 100
        Me.PBListaRed.TabStop = False
        '
        'PBDelete
        '
        Me.PBDelete.BackColor = System.Drawing.Color.White
        Me.PBDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDelete.ErrorImage = Nothing
        Me.PBDelete.Image = My.Resources.Resources.eliminar_todos_16x16
        Me.PBDelete.Location = New System.Drawing.Point(545, 0)
        Me.PBDelete.Name = "PBDelete"
        Me.PBDelete.Size = New System.Drawing.Size(27, 27)
        Me.PBDelete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDelete.TabIndex = 97
        Me.PBDelete.TabStop = False
        '
        'PBLista
        '
        Me.PBLista.BackColor = System.Drawing.Color.White
        Me.PBLista.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBLista.ErrorImage = Nothing
        Me.PBLista.Image = CType(resources.GetObject("PBLista.Image"), System.Drawing.Image)
        Me.PBLista.Location = New System.Drawing.Point(469, 0)
        Me.PBLista.Name = "PBLista"
        Me.PBLista.Size = New System.Drawing.Size(27, 27)
        Me.PBLista.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBLista.TabIndex = 99
        Me.PBLista.TabStop = False
        Me.PBLista.Visible = False
        '
        'PBGrelha
        '
        Me.PBGrelha.BackColor = System.Drawing.Color.White
        Me.PBGrelha.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBGrelha.ErrorImage = Nothing
        Me.PBGrelha.Image = CType(resources.GetObject("PBGrelha.Image"), System.Drawing.Image)
        Me.PBGrelha.Location = New System.Drawing.Point(502, 0)
        Me.PBGrelha.Name = "PBGrelha"
        Me.PBGrelha.Size = New System.Drawing.Size(27, 27)
        Me.PBGrelha.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBGrelha.TabIndex = 98
        Me.PBGrelha.TabStop = False
        '
        'LBLCDescricao
        '
        Me.LBLCDescricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLCDescricao.Location = New System.Drawing.Point(108, 6)
        Me.LBLCDescricao.Name = "LBLCDescricao"
        Me.LBLCDescricao.Size = New System.Drawing.Size(148, 19)
        Me.LBLCDescricao.TabIndex = 7
        Me.LBLCDescricao.Text = "Descrição"
        Me.LBLCDescricao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCCodigo
        '
        Me.LblCCodigo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCCodigo.Location = New System.Drawing.Point(8, 6)
        Me.LblCCodigo.Name = "LblCCodigo"
        Me.LblCCodigo.Size = New System.Drawing.Size(77, 19)
        Me.LblCCodigo.TabIndex = 6
        Me.LblCCodigo.Text = "Código"
        Me.LblCCodigo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBBarra
        '
        Me.PBBarra.BackColor = System.Drawing.Color.White
        Me.PBBarra.Cursor = System.Windows.Forms.Cursors.Default
        Me.PBBarra.ErrorImage = Nothing
        Me.PBBarra.Image = CType(resources.GetObject("PBBarra.Image"), System.Drawing.Image)
        Me.PBBarra.Location = New System.Drawing.Point(520, 1)
        Me.PBBarra.Name = "PBBarra"
        Me.PBBarra.Size = New System.Drawing.Size(27, 27)
        Me.PBBarra.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBBarra.TabIndex = 102
        Me.PBBarra.TabStop = False
        '
        'PBApagarPesquisa
        '
        Me.PBApagarPesquisa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBApagarPesquisa.BackColor = System.Drawing.Color.White
        Me.PBApagarPesquisa.ErrorImage = Nothing
        Me.PBApagarPesquisa.Image = CType(resources.GetObject("PBApagarPesquisa.Image"), System.Drawing.Image)
        Me.PBApagarPesquisa.Location = New System.Drawing.Point(450, 12)
        Me.PBApagarPesquisa.Name = "PBApagarPesquisa"
        Me.PBApagarPesquisa.Size = New System.Drawing.Size(27, 27)
        Me.PBApagarPesquisa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBApagarPesquisa.TabIndex = 96
        Me.PBApagarPesquisa.TabStop = False
        Me.PBApagarPesquisa.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.ErrorImage = Nothing
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(315, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(30, 27)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 95
        Me.PictureBox2.TabStop = False
        '
        'TxtProcurar
        '
        Me.TxtProcurar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtProcurar.BackColor = System.Drawing.Color.White
        Me.TxtProcurar.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtProcurar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtProcurar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtProcurar.Location = New System.Drawing.Point(348, 17)
        Me.TxtProcurar.Name = "TxtProcurar"
        Me.TxtProcurar.Size = New System.Drawing.Size(97, 16)
        Me.TxtProcurar.TabIndex = 111
        Me.TxtProcurar.TabStop = False
        Me.TxtProcurar.Text = "Pesquisar"
        '
        'LblIndicacao
        '
        Me.LblIndicacao.AutoSize = True
        Me.LblIndicacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIndicacao.Location = New System.Drawing.Point(6, 24)
        Me.LblIndicacao.Name = "LblIndicacao"
        Me.LblIndicacao.Size = New System.Drawing.Size(181, 15)
        Me.LblIndicacao.TabIndex = 2
        Me.LblIndicacao.Text = "Selecione a loja para poder editar"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape7})
        Me.ShapeContainer2.Size = New System.Drawing.Size(600, 87)
        Me.ShapeContainer2.TabIndex = 97
        Me.ShapeContainer2.TabStop = False
        '
        'RectangleShape7
        '
        Me.RectangleShape7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RectangleShape7.BackColor = System.Drawing.Color.White
        Me.RectangleShape7.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape7.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape7.CornerRadius = 5
        Me.RectangleShape7.Location = New System.Drawing.Point(309, 9)
        Me.RectangleShape7.Name = "RectangleShape7"
        Me.RectangleShape7.Size = New System.Drawing.Size(172, 31)
        '
        'PBGravarVermelho
        '
        Me.PBGravarVermelho.BackgroundImage = CType(resources.GetObject("PBGravarVermelho.BackgroundImage"), System.Drawing.Image)
        Me.PBGravarVermelho.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PBGravarVermelho.Location = New System.Drawing.Point(496, 6)
        Me.PBGravarVermelho.Name = "PBGravarVermelho"
        Me.PBGravarVermelho.Size = New System.Drawing.Size(88, 40)
        Me.PBGravarVermelho.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PBGravarVermelho.TabIndex = 166
        Me.PBGravarVermelho.TabStop = False
        Me.PBGravarVermelho.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel4.Controls.Add(Me.VScrollBarL)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel4.Location = New System.Drawing.Point(622, 41)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(22, 501)
        Me.Panel4.TabIndex = 102
        '
        'VScrollBarL
        '
        Me.VScrollBarL.Location = New System.Drawing.Point(4, 59)
        Me.VScrollBarL.Name = "VScrollBarL"
        Me.VScrollBarL.Size = New System.Drawing.Size(14, 383)
        Me.VScrollBarL.TabIndex = 1
        '
        'PnlDireito
        '
        Me.PnlDireito.Controls.Add(Me.Panel8)
        Me.PnlDireito.Controls.Add(Me.PnlSuperiorFamilia)
        Me.PnlDireito.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlDireito.Location = New System.Drawing.Point(644, 41)
        Me.PnlDireito.Name = "PnlDireito"
        Me.PnlDireito.Size = New System.Drawing.Size(556, 501)
        Me.PnlDireito.TabIndex = 162
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.Controls.Add(Me.LblSeparador)
        Me.Panel8.Controls.Add(Me.BtnInfo)
        Me.Panel8.Controls.Add(Me.TxtIp)
        Me.Panel8.Controls.Add(Me.LblIP)
        Me.Panel8.Controls.Add(Me.Panel5)
        Me.Panel8.Controls.Add(Me.TxtEmail)
        Me.Panel8.Controls.Add(Me.LblEmail)
        Me.Panel8.Controls.Add(Me.TxtTelefone)
        Me.Panel8.Controls.Add(Me.LblTelefone)
        Me.Panel8.Controls.Add(Me.TxtResponsavel)
        Me.Panel8.Controls.Add(Me.LblResponsavel)
        Me.Panel8.Controls.Add(Me.TxtArmazem)
        Me.Panel8.Controls.Add(Me.TxtLocalizacao)
        Me.Panel8.Controls.Add(Me.LblArmazem)
        Me.Panel8.Controls.Add(Me.LblLocalizacao)
        Me.Panel8.Controls.Add(Me.Panel2)
        Me.Panel8.Controls.Add(Me.TxtAno)
        Me.Panel8.Controls.Add(Me.TxtNomeLoja)
        Me.Panel8.Controls.Add(Me.TxtCodigo)
        Me.Panel8.Controls.Add(Me.LbbAno)
        Me.Panel8.Controls.Add(Me.LblNomeLoja)
        Me.Panel8.Controls.Add(Me.LblCodigo)
        Me.Panel8.Controls.Add(Me.LblIndicaCampos)
        Me.Panel8.Controls.Add(Me.ShapeContainer3)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 59)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(556, 442)
        Me.Panel8.TabIndex = 163
        '
        'LblSeparador
        '
        Me.LblSeparador.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblSeparador.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSeparador.ForeColor = System.Drawing.Color.Silver
        Me.LblSeparador.Location = New System.Drawing.Point(-670, 235)
        Me.LblSeparador.Name = "LblSeparador"
        Me.LblSeparador.Size = New System.Drawing.Size(1206, 10)
        Me.LblSeparador.TabIndex = 180
        Me.LblSeparador.Text = resources.GetString("LblSeparador.Text")
        '
        'BtnInfo
        '
        Me.BtnInfo.BackColor = System.Drawing.Color.Transparent
        Me.BtnInfo.BackgroundImage = CType(resources.GetObject("BtnInfo.BackgroundImage"), System.Drawing.Image)
        Me.BtnInfo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BtnInfo.Cursor = System.Windows.Forms.Cursors.Help
        Me.BtnInfo.FlatAppearance.BorderSize = 0
        Me.BtnInfo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnInfo.ForeColor = System.Drawing.Color.Transparent
        Me.BtnInfo.Location = New System.Drawing.Point(345, 196)
        Me.BtnInfo.Name = "BtnInfo"
        Me.BtnInfo.Size = New System.Drawing.Size(19, 19)
        Me.BtnInfo.TabIndex = 179
        Me.BtnInfo.TabStop = False
        Me.BtnInfo.UseVisualStyleBackColor = False
        '
        'TxtIp
        '
        Me.TxtIp.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtIp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtIp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtIp.Location = New System.Drawing.Point(136, 197)
        Me.TxtIp.MaxLength = 45
        Me.TxtIp.Name = "TxtIp"
        Me.TxtIp.Size = New System.Drawing.Size(205, 16)
        Me.TxtIp.TabIndex = 105
        '
        'LblIP
        '
        Me.LblIP.AutoSize = True
        Me.LblIP.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIP.Location = New System.Drawing.Point(130, 173)
        Me.LblIP.Name = "LblIP"
        Me.LblIP.Size = New System.Drawing.Size(50, 13)
        Me.LblIP.TabIndex = 177
        Me.LblIP.Text = "DDNS/IP"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.Location = New System.Drawing.Point(542, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(14, 418)
        Me.Panel5.TabIndex = 176
        '
        'TxtEmail
        '
        Me.TxtEmail.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtEmail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtEmail.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEmail.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtEmail.Location = New System.Drawing.Point(215, 366)
        Me.TxtEmail.MaxLength = 80
        Me.TxtEmail.Name = "TxtEmail"
        Me.TxtEmail.Size = New System.Drawing.Size(228, 16)
        Me.TxtEmail.TabIndex = 108
        '
        'LblEmail
        '
        Me.LblEmail.AutoSize = True
        Me.LblEmail.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEmail.Location = New System.Drawing.Point(211, 339)
        Me.LblEmail.Name = "LblEmail"
        Me.LblEmail.Size = New System.Drawing.Size(34, 13)
        Me.LblEmail.TabIndex = 174
        Me.LblEmail.Text = "Email"
        '
        'TxtTelefone
        '
        Me.TxtTelefone.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtTelefone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtTelefone.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTelefone.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtTelefone.Location = New System.Drawing.Point(16, 366)
        Me.TxtTelefone.MaxLength = 20
        Me.TxtTelefone.Name = "TxtTelefone"
        Me.TxtTelefone.Size = New System.Drawing.Size(173, 16)
        Me.TxtTelefone.TabIndex = 107
        '
        'LblTelefone
        '
        Me.LblTelefone.AutoSize = True
        Me.LblTelefone.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTelefone.Location = New System.Drawing.Point(11, 339)
        Me.LblTelefone.Name = "LblTelefone"
        Me.LblTelefone.Size = New System.Drawing.Size(50, 13)
        Me.LblTelefone.TabIndex = 172
        Me.LblTelefone.Text = "Telefone"
        '
        'TxtResponsavel
        '
        Me.TxtResponsavel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtResponsavel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtResponsavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtResponsavel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtResponsavel.Location = New System.Drawing.Point(17, 299)
        Me.TxtResponsavel.MaxLength = 30
        Me.TxtResponsavel.Name = "TxtResponsavel"
        Me.TxtResponsavel.Size = New System.Drawing.Size(426, 16)
        Me.TxtResponsavel.TabIndex = 106
        '
        'LblResponsavel
        '
        Me.LblResponsavel.AutoSize = True
        Me.LblResponsavel.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblResponsavel.Location = New System.Drawing.Point(11, 268)
        Me.LblResponsavel.Name = "LblResponsavel"
        Me.LblResponsavel.Size = New System.Drawing.Size(71, 13)
        Me.LblResponsavel.TabIndex = 170
        Me.LblResponsavel.Text = "Responsável"
        '
        'TxtArmazem
        '
        Me.TxtArmazem.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtArmazem.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtArmazem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtArmazem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtArmazem.Location = New System.Drawing.Point(18, 197)
        Me.TxtArmazem.MaxLength = 15
        Me.TxtArmazem.Name = "TxtArmazem"
        Me.TxtArmazem.Size = New System.Drawing.Size(96, 16)
        Me.TxtArmazem.TabIndex = 104
        '
        'TxtLocalizacao
        '
        Me.TxtLocalizacao.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtLocalizacao.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtLocalizacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtLocalizacao.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtLocalizacao.Location = New System.Drawing.Point(17, 132)
        Me.TxtLocalizacao.MaxLength = 30
        Me.TxtLocalizacao.Name = "TxtLocalizacao"
        Me.TxtLocalizacao.Size = New System.Drawing.Size(426, 16)
        Me.TxtLocalizacao.TabIndex = 103
        '
        'LblArmazem
        '
        Me.LblArmazem.AutoSize = True
        Me.LblArmazem.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblArmazem.Location = New System.Drawing.Point(11, 173)
        Me.LblArmazem.Name = "LblArmazem"
        Me.LblArmazem.Size = New System.Drawing.Size(53, 13)
        Me.LblArmazem.TabIndex = 167
        Me.LblArmazem.Text = "Armazém"
        '
        'LblLocalizacao
        '
        Me.LblLocalizacao.AutoSize = True
        Me.LblLocalizacao.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLocalizacao.Location = New System.Drawing.Point(11, 106)
        Me.LblLocalizacao.Name = "LblLocalizacao"
        Me.LblLocalizacao.Size = New System.Drawing.Size(65, 13)
        Me.LblLocalizacao.TabIndex = 166
        Me.LblLocalizacao.Text = "Localização"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 418)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(556, 24)
        Me.Panel2.TabIndex = 165
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Montserrat", 8.999999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 16)
        Me.Label2.TabIndex = 1
        '
        'TxtAno
        '
        Me.TxtAno.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtAno.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtAno.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAno.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtAno.Location = New System.Drawing.Point(437, 175)
        Me.TxtAno.MaxLength = 4
        Me.TxtAno.Name = "TxtAno"
        Me.TxtAno.Size = New System.Drawing.Size(96, 16)
        Me.TxtAno.TabIndex = 102
        Me.TxtAno.Visible = False
        '
        'TxtNomeLoja
        '
        Me.TxtNomeLoja.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtNomeLoja.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtNomeLoja.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNomeLoja.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtNomeLoja.Location = New System.Drawing.Point(140, 67)
        Me.TxtNomeLoja.MaxLength = 50
        Me.TxtNomeLoja.Name = "TxtNomeLoja"
        Me.TxtNomeLoja.Size = New System.Drawing.Size(303, 16)
        Me.TxtNomeLoja.TabIndex = 101
        '
        'TxtCodigo
        '
        Me.TxtCodigo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtCodigo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtCodigo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodigo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtCodigo.Location = New System.Drawing.Point(19, 67)
        Me.TxtCodigo.MaxLength = 2
        Me.TxtCodigo.Name = "TxtCodigo"
        Me.TxtCodigo.Size = New System.Drawing.Size(98, 16)
        Me.TxtCodigo.TabIndex = 100
    End Sub

End Class
