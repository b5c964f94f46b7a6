Partial Class FrmLojasV2
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2() 'só os itens do Form Designer
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmLojasV2))
        CType(Me.RSPnl15, Microsoft.VisualBasic.PowerPacks.Shape).BorderColor = System.Drawing.Color.Red
        Me.RSPnl15.CornerRadius = 5
        CType(Me.RSPnl15, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(7, 4)
        CType(Me.RSPnl15, Microsoft.VisualBasic.PowerPacks.Shape).Name = "RSPnl15"
        CType(Me.RSPnl15, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(256, 89)
        CType(Me.RSPnl15, Microsoft.VisualBasic.PowerPacks.Shape).Visible = False
        '
        'PnlEmp14
        '
        Me.PnlEmp14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PnlEmp14.BackgroundImage = CType(resources.GetObject("PnlEmp14.BackgroundImage"), System.Drawing.Image)
        Me.PnlEmp14.Controls.Add(Me.LblLocEmpresa14)
        Me.PnlEmp14.Controls.Add(Me.LblLocEmp14)
        Me.PnlEmp14.Controls.Add(Me.LblCodEmpresa14)
        Me.PnlEmp14.Controls.Add(Me.LblCodEmp14)
        Me.PnlEmp14.Controls.Add(Me.LblNomeEmpresa14)
        Me.PnlEmp14.Controls.Add(Me.PBDelEmp14)
        Me.PnlEmp14.Controls.Add(Me.ShapeContainer20)
        Me.PnlEmp14.Cursor = System.Windows.Forms.Cursors.Default
        Me.PnlEmp14.Location = New System.Drawing.Point(2409, 15)
        Me.PnlEmp14.Name = "PnlEmp14"
        Me.PnlEmp14.Size = New System.Drawing.Size(271, 97)
        Me.PnlEmp14.TabIndex = 28
        Me.PnlEmp14.Visible = False
        '
        'LblLocEmpresa14
        '
        Me.LblLocEmpresa14.BackColor = System.Drawing.Color.White
        Me.LblLocEmpresa14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLocEmpresa14.Location = New System.Drawing.Point(92, 69)
        Me.LblLocEmpresa14.Name = "LblLocEmpresa14"
        Me.LblLocEmpresa14.Size = New System.Drawing.Size(82, 19)
        Me.LblLocEmpresa14.TabIndex = 171
        Me.LblLocEmpresa14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblLocEmp14
        '
        Me.LblLocEmp14.AutoSize = True
        Me.LblLocEmp14.BackColor = System.Drawing.Color.White
        Me.LblLocEmp14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLocEmp14.Location = New System.Drawing.Point(18, 72)
        Me.LblLocEmp14.Name = "LblLocEmp14"
        Me.LblLocEmp14.Size = New System.Drawing.Size(68, 15)
        Me.LblLocEmp14.TabIndex = 170
        Me.LblLocEmp14.Text = "Localização"
        '
        'LblCodEmpresa14
        '
        Me.LblCodEmpresa14.BackColor = System.Drawing.Color.White
        Me.LblCodEmpresa14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmpresa14.Location = New System.Drawing.Point(70, 45)
        Me.LblCodEmpresa14.Name = "LblCodEmpresa14"
        Me.LblCodEmpresa14.Size = New System.Drawing.Size(80, 20)
        Me.LblCodEmpresa14.TabIndex = 105
        Me.LblCodEmpresa14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCodEmp14
        '
        Me.LblCodEmp14.AutoSize = True
        Me.LblCodEmp14.BackColor = System.Drawing.Color.White
        Me.LblCodEmp14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmp14.Location = New System.Drawing.Point(18, 46)
        Me.LblCodEmp14.Name = "LblCodEmp14"
        Me.LblCodEmp14.Size = New System.Drawing.Size(46, 15)
        Me.LblCodEmp14.TabIndex = 103
        Me.LblCodEmp14.Text = "Código"
        '
        'LblNomeEmpresa14
        '
        Me.LblNomeEmpresa14.BackColor = System.Drawing.Color.White
        Me.LblNomeEmpresa14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomeEmpresa14.Location = New System.Drawing.Point(18, 20)
        Me.LblNomeEmpresa14.Name = "LblNomeEmpresa14"
        Me.LblNomeEmpresa14.Size = New System.Drawing.Size(205, 19)
        Me.LblNomeEmpresa14.TabIndex = 102
        Me.LblNomeEmpresa14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBDelEmp14
        '
        Me.PBDelEmp14.BackColor = System.Drawing.Color.White
        Me.PBDelEmp14.BackgroundImage = CType(resources.GetObject("PBDelEmp14.BackgroundImage"), System.Drawing.Image)
        Me.PBDelEmp14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBDelEmp14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDelEmp14.ErrorImage = Nothing
        Me.PBDelEmp14.Location = New System.Drawing.Point(231, 10)
        Me.PBDelEmp14.Name = "PBDelEmp14"
        Me.PBDelEmp14.Size = New System.Drawing.Size(27, 27)
        Me.PBDelEmp14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDelEmp14.TabIndex = 101
        Me.PBDelEmp14.TabStop = False
        '
        'ShapeContainer20
        '
        Me.ShapeContainer20.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer20.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer20.Name = "ShapeContainer20"
        Me.ShapeContainer20.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSPnl14})
        Me.ShapeContainer20.Size = New System.Drawing.Size(271, 97)
        Me.ShapeContainer20.TabIndex = 106
        Me.ShapeContainer20.TabStop = False
        '
        'RSPnl14
        '
        CType(Me.RSPnl14, Microsoft.VisualBasic.PowerPacks.SimpleShape).BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        CType(Me.RSPnl14, Microsoft.VisualBasic.PowerPacks.SimpleShape).BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        CType(Me.RSPnl14, Microsoft.VisualBasic.PowerPacks.Shape).BorderColor = System.Drawing.Color.Red
        Me.RSPnl14.CornerRadius = 5
        CType(Me.RSPnl14, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(7, 4)
        CType(Me.RSPnl14, Microsoft.VisualBasic.PowerPacks.Shape).Name = "RSPnl14"
        CType(Me.RSPnl14, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(256, 89)
        CType(Me.RSPnl14, Microsoft.VisualBasic.PowerPacks.Shape).Visible = False
        '
        'PnlEmp13
        '
        Me.PnlEmp13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PnlEmp13.BackgroundImage = CType(resources.GetObject("PnlEmp13.BackgroundImage"), System.Drawing.Image)
        Me.PnlEmp13.Controls.Add(Me.LblLocEmpresa13)
        Me.PnlEmp13.Controls.Add(Me.LblLocEmp13)
        Me.PnlEmp13.Controls.Add(Me.LblCodEmpresa13)
        Me.PnlEmp13.Controls.Add(Me.LblCodEmp13)
        Me.PnlEmp13.Controls.Add(Me.LblNomeEmpresa13)
        Me.PnlEmp13.Controls.Add(Me.PBDelEmp13)
        Me.PnlEmp13.Controls.Add(Me.ShapeContainer21)
        Me.PnlEmp13.Cursor = System.Windows.Forms.Cursors.Default
        Me.PnlEmp13.Location = New System.Drawing.Point(2114, 15)
        Me.PnlEmp13.Name = "PnlEmp13"
        Me.PnlEmp13.Size = New System.Drawing.Size(271, 97)
        Me.PnlEmp13.TabIndex = 25
        Me.PnlEmp13.Visible = False
        '
        'LblLocEmpresa13
        '
        Me.LblLocEmpresa13.BackColor = System.Drawing.Color.White
        Me.LblLocEmpresa13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLocEmpresa13.Location = New System.Drawing.Point(93, 68)
        Me.LblLocEmpresa13.Name = "LblLocEmpresa13"
        Me.LblLocEmpresa13.Size = New System.Drawing.Size(82, 19)
        Me.LblLocEmpresa13.TabIndex = 169
        Me.LblLocEmpresa13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblLocEmp13
        '
        Me.LblLocEmp13.AutoSize = True
        Me.LblLocEmp13.BackColor = System.Drawing.Color.White
        Me.LblLocEmp13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLocEmp13.Location = New System.Drawing.Point(19, 71)
        Me.LblLocEmp13.Name = "LblLocEmp13"
        Me.LblLocEmp13.Size = New System.Drawing.Size(68, 15)
        Me.LblLocEmp13.TabIndex = 168
        Me.LblLocEmp13.Text = "Localização"
        '
        'LblCodEmpresa13
        '
        Me.LblCodEmpresa13.BackColor = System.Drawing.Color.White
        Me.LblCodEmpresa13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmpresa13.Location = New System.Drawing.Point(70, 46)
        Me.LblCodEmpresa13.Name = "LblCodEmpresa13"
        Me.LblCodEmpresa13.Size = New System.Drawing.Size(82, 19)
        Me.LblCodEmpresa13.TabIndex = 104
        Me.LblCodEmpresa13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCodEmp13
        '
        Me.LblCodEmp13.AutoSize = True
        Me.LblCodEmp13.BackColor = System.Drawing.Color.White
        Me.LblCodEmp13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmp13.Location = New System.Drawing.Point(19, 47)
        Me.LblCodEmp13.Name = "LblCodEmp13"
        Me.LblCodEmp13.Size = New System.Drawing.Size(46, 15)
        Me.LblCodEmp13.TabIndex = 103
        Me.LblCodEmp13.Text = "Código"
        '
        'LblNomeEmpresa13
        '
        Me.LblNomeEmpresa13.BackColor = System.Drawing.Color.White
        Me.LblNomeEmpresa13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomeEmpresa13.Location = New System.Drawing.Point(18, 20)
        Me.LblNomeEmpresa13.Name = "LblNomeEmpresa13"
        Me.LblNomeEmpresa13.Size = New System.Drawing.Size(205, 19)
        Me.LblNomeEmpresa13.TabIndex = 102
        Me.LblNomeEmpresa13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBDelEmp13
        '
        Me.PBDelEmp13.BackColor = System.Drawing.Color.White
        Me.PBDelEmp13.BackgroundImage = CType(resources.GetObject("PBDelEmp13.BackgroundImage"), System.Drawing.Image)
        Me.PBDelEmp13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBDelEmp13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDelEmp13.ErrorImage = Nothing
        Me.PBDelEmp13.Location = New System.Drawing.Point(228, 10)
        Me.PBDelEmp13.Name = "PBDelEmp13"
        Me.PBDelEmp13.Size = New System.Drawing.Size(27, 27)
        Me.PBDelEmp13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDelEmp13.TabIndex = 101
        Me.PBDelEmp13.TabStop = False
        '
        'ShapeContainer21
        '
        Me.ShapeContainer21.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer21.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer21.Name = "ShapeContainer21"
        Me.ShapeContainer21.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSPnl13})
        Me.ShapeContainer21.Size = New System.Drawing.Size(271, 97)
        Me.ShapeContainer21.TabIndex = 105
        Me.ShapeContainer21.TabStop = False
        '
        'RSPnl13
        '
        CType(Me.RSPnl13, Microsoft.VisualBasic.PowerPacks.SimpleShape).BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        CType(Me.RSPnl13, Microsoft.VisualBasic.PowerPacks.SimpleShape).BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        CType(Me.RSPnl13, Microsoft.VisualBasic.PowerPacks.Shape).BorderColor = System.Drawing.Color.Red
        Me.RSPnl13.CornerRadius = 5
        CType(Me.RSPnl13, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(7, 4)
        CType(Me.RSPnl13, Microsoft.VisualBasic.PowerPacks.Shape).Name = "RSPnl13"
        CType(Me.RSPnl13, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(256, 89)
        CType(Me.RSPnl13, Microsoft.VisualBasic.PowerPacks.Shape).Visible = False
        '
        'PnlEmp12
        '
        Me.PnlEmp12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PnlEmp12.BackgroundImage = CType(resources.GetObject("PnlEmp12.BackgroundImage"), System.Drawing.Image)
        Me.PnlEmp12.Controls.Add(Me.LblLocEmpresa12)
        Me.PnlEmp12.Controls.Add(Me.LblLocEmp12)
        Me.PnlEmp12.Controls.Add(Me.LblCodEmp12)
        Me.PnlEmp12.Controls.Add(Me.LblCodEmpresa12)
        Me.PnlEmp12.Controls.Add(Me.LblNomeEmpresa12)
        Me.PnlEmp12.Controls.Add(Me.PBDelEmp12)
        Me.PnlEmp12.Controls.Add(Me.ShapeContainer15)
        Me.PnlEmp12.Cursor = System.Windows.Forms.Cursors.Default
        Me.PnlEmp12.Location = New System.Drawing.Point(1410, 240)
        Me.PnlEmp12.Name = "PnlEmp12"
        Me.PnlEmp12.Size = New System.Drawing.Size(271, 97)
        Me.PnlEmp12.TabIndex = 23
        Me.PnlEmp12.Visible = False
        '
        'LblLocEmpresa12
        '
        Me.LblLocEmpresa12.BackColor = System.Drawing.Color.White
        Me.LblLocEmpresa12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLocEmpresa12.Location = New System.Drawing.Point(93, 66)
        Me.LblLocEmpresa12.Name = "LblLocEmpresa12"
        Me.LblLocEmpresa12.Size = New System.Drawing.Size(80, 20)
        Me.LblLocEmpresa12.TabIndex = 170
        Me.LblLocEmpresa12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblLocEmp12
        '
        Me.LblLocEmp12.AutoSize = True
        Me.LblLocEmp12.BackColor = System.Drawing.Color.White
        Me.LblLocEmp12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLocEmp12.Location = New System.Drawing.Point(19, 69)
        Me.LblLocEmp12.Name = "LblLocEmp12"
        Me.LblLocEmp12.Size = New System.Drawing.Size(68, 15)
        Me.LblLocEmp12.TabIndex = 169
        Me.LblLocEmp12.Text = "Localização"
        '
        'LblCodEmp12
        '
        Me.LblCodEmp12.AutoSize = True
        Me.LblCodEmp12.BackColor = System.Drawing.Color.White
        Me.LblCodEmp12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmp12.Location = New System.Drawing.Point(19, 45)
        Me.LblCodEmp12.Name = "LblCodEmp12"
        Me.LblCodEmp12.Size = New System.Drawing.Size(46, 15)
        Me.LblCodEmp12.TabIndex = 106
        Me.LblCodEmp12.Text = "Código"
        '
        'LblCodEmpresa12
        '
        Me.LblCodEmpresa12.BackColor = System.Drawing.Color.White
        Me.LblCodEmpresa12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmpresa12.Location = New System.Drawing.Point(70, 43)
        Me.LblCodEmpresa12.Name = "LblCodEmpresa12"
        Me.LblCodEmpresa12.Size = New System.Drawing.Size(80, 20)
        Me.LblCodEmpresa12.TabIndex = 105
        Me.LblCodEmpresa12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblNomeEmpresa12
        '
        Me.LblNomeEmpresa12.BackColor = System.Drawing.Color.White
        Me.LblNomeEmpresa12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomeEmpresa12.Location = New System.Drawing.Point(18, 20)
        Me.LblNomeEmpresa12.Name = "LblNomeEmpresa12"
        Me.LblNomeEmpresa12.Size = New System.Drawing.Size(205, 19)
        Me.LblNomeEmpresa12.TabIndex = 102
        Me.LblNomeEmpresa12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBDelEmp12
        '
        Me.PBDelEmp12.BackColor = System.Drawing.Color.White
        Me.PBDelEmp12.BackgroundImage = CType(resources.GetObject("PBDelEmp12.BackgroundImage"), System.Drawing.Image)
        Me.PBDelEmp12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBDelEmp12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDelEmp12.ErrorImage = Nothing
        Me.PBDelEmp12.Location = New System.Drawing.Point(231, 10)
        Me.PBDelEmp12.Name = "PBDelEmp12"
        Me.PBDelEmp12.Size = New System.Drawing.Size(27, 27)
        Me.PBDelEmp12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDelEmp12.TabIndex = 101
        Me.PBDelEmp12.TabStop = False
        '
        'ShapeContainer15
        '
        Me.ShapeContainer15.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer15.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer15.Name = "ShapeContainer15"
        Me.ShapeContainer15.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSPnl12})
        Me.ShapeContainer15.Size = New System.Drawing.Size(271, 97)
        Me.ShapeContainer15.TabIndex = 107
        Me.ShapeContainer15.TabStop = False
        '
        'RSPnl12
        '
        CType(Me.RSPnl12, Microsoft.VisualBasic.PowerPacks.SimpleShape).BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        CType(Me.RSPnl12, Microsoft.VisualBasic.PowerPacks.SimpleShape).BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        CType(Me.RSPnl12, Microsoft.VisualBasic.PowerPacks.Shape).BorderColor = System.Drawing.Color.Red
        Me.RSPnl12.CornerRadius = 5
        CType(Me.RSPnl12, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(7, 4)
        CType(Me.RSPnl12, Microsoft.VisualBasic.PowerPacks.Shape).Name = "RSPnl12"
        CType(Me.RSPnl12, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(256, 89)
        CType(Me.RSPnl12, Microsoft.VisualBasic.PowerPacks.Shape).Visible = False
        '
        'PnlEmp10
        '
        Me.PnlEmp10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PnlEmp10.BackgroundImage = CType(resources.GetObject("PnlEmp10.BackgroundImage"), System.Drawing.Image)
        Me.PnlEmp10.Controls.Add(Me.LblLocEmpresa10)
        Me.PnlEmp10.Controls.Add(Me.LblLocEmp10)
        Me.PnlEmp10.Controls.Add(Me.LblCodEmpresa10)
        Me.PnlEmp10.Controls.Add(Me.LblCodEmp10)
        Me.PnlEmp10.Controls.Add(Me.LblNomeEmpresa10)
        Me.PnlEmp10.Controls.Add(Me.PBDelEmp10)
        Me.PnlEmp10.Controls.Add(Me.ShapeContainer13)
        Me.PnlEmp10.Cursor = System.Windows.Forms.Cursors.Default
        Me.PnlEmp10.Location = New System.Drawing.Point(1410, 127)
        Me.PnlEmp10.Name = "PnlEmp10"
        Me.PnlEmp10.Size = New System.Drawing.Size(271, 97)
        Me.PnlEmp10.TabIndex = 24
        Me.PnlEmp10.Visible = False
        '
        'LblLocEmpresa10
        '
        Me.LblLocEmpresa10.BackColor = System.Drawing.Color.White
        Me.LblLocEmpresa10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLocEmpresa10.Location = New System.Drawing.Point(92, 68)
        Me.LblLocEmpresa10.Name = "LblLocEmpresa10"
        Me.LblLocEmpresa10.Size = New System.Drawing.Size(80, 20)
        Me.LblLocEmpresa10.TabIndex = 170
        Me.LblLocEmpresa10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblLocEmp10
        '
        Me.LblLocEmp10.AutoSize = True
        Me.LblLocEmp10.BackColor = System.Drawing.Color.White
        Me.LblLocEmp10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLocEmp10.Location = New System.Drawing.Point(18, 71)
        Me.LblLocEmp10.Name = "LblLocEmp10"
        Me.LblLocEmp10.Size = New System.Drawing.Size(68, 15)
        Me.LblLocEmp10.TabIndex = 169
        Me.LblLocEmp10.Text = "Localização"
        '
        'LblCodEmpresa10
        '
        Me.LblCodEmpresa10.BackColor = System.Drawing.Color.White
        Me.LblCodEmpresa10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmpresa10.Location = New System.Drawing.Point(70, 45)
        Me.LblCodEmpresa10.Name = "LblCodEmpresa10"
        Me.LblCodEmpresa10.Size = New System.Drawing.Size(80, 20)
        Me.LblCodEmpresa10.TabIndex = 105
        Me.LblCodEmpresa10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCodEmp10
        '
        Me.LblCodEmp10.AutoSize = True
        Me.LblCodEmp10.BackColor = System.Drawing.Color.White
        Me.LblCodEmp10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmp10.Location = New System.Drawing.Point(18, 47)
        Me.LblCodEmp10.Name = "LblCodEmp10"
        Me.LblCodEmp10.Size = New System.Drawing.Size(46, 15)
        Me.LblCodEmp10.TabIndex = 103
        Me.LblCodEmp10.Text = "Código"
        '
        'LblNomeEmpresa10
        '
        Me.LblNomeEmpresa10.BackColor = System.Drawing.Color.White
        Me.LblNomeEmpresa10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomeEmpresa10.Location = New System.Drawing.Point(18, 20)
        Me.LblNomeEmpresa10.Name = "LblNomeEmpresa10"
        Me.LblNomeEmpresa10.Size = New System.Drawing.Size(205, 19)
        Me.LblNomeEmpresa10.TabIndex = 102
        Me.LblNomeEmpresa10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBDelEmp10
        '
        Me.PBDelEmp10.BackColor = System.Drawing.Color.White
        Me.PBDelEmp10.BackgroundImage = CType(resources.GetObject("PBDelEmp10.BackgroundImage"), System.Drawing.Image)
        Me.PBDelEmp10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBDelEmp10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDelEmp10.ErrorImage = Nothing
        Me.PBDelEmp10.Location = New System.Drawing.Point(231, 10)
        Me.PBDelEmp10.Name = "PBDelEmp10"
        Me.PBDelEmp10.Size = New System.Drawing.Size(27, 27)
        Me.PBDelEmp10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDelEmp10.TabIndex = 101
        Me.PBDelEmp10.TabStop = False
        '
        'ShapeContainer13
        '
        Me.ShapeContainer13.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer13.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer13.Name = "ShapeContainer13"
        Me.ShapeContainer13.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSPnl10})
        Me.ShapeContainer13.Size = New System.Drawing.Size(271, 97)
        Me.ShapeContainer13.TabIndex = 106
        Me.ShapeContainer13.TabStop = False
        '
        'RSPnl10
        '
        CType(Me.RSPnl10, Microsoft.VisualBasic.PowerPacks.SimpleShape).BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        CType(Me.RSPnl10, Microsoft.VisualBasic.PowerPacks.SimpleShape).BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        CType(Me.RSPnl10, Microsoft.VisualBasic.PowerPacks.Shape).BorderColor = System.Drawing.Color.Red
        Me.RSPnl10.CornerRadius = 5
        CType(Me.RSPnl10, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(7, 4)
        CType(Me.RSPnl10, Microsoft.VisualBasic.PowerPacks.Shape).Name = "RSPnl10"
        CType(Me.RSPnl10, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(256, 89)
        CType(Me.RSPnl10, Microsoft.VisualBasic.PowerPacks.Shape).Visible = False
        '
        'PnlEmp11
        '
        Me.PnlEmp11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PnlEmp11.BackgroundImage = CType(resources.GetObject("PnlEmp11.BackgroundImage"), System.Drawing.Image)
        Me.PnlEmp11.Controls.Add(Me.LblLocEmpresa11)
        Me.PnlEmp11.Controls.Add(Me.LblLocEmp11)
        Me.PnlEmp11.Controls.Add(Me.LblCodEmpresa11)
        Me.PnlEmp11.Controls.Add(Me.LblCodEmp11)
        Me.PnlEmp11.Controls.Add(Me.LblNomeEmpresa11)
        Me.PnlEmp11.Controls.Add(Me.PBDelEmp11)
        Me.PnlEmp11.Controls.Add(Me.ShapeContainer14)
        Me.PnlEmp11.Cursor = System.Windows.Forms.Cursors.Default
        Me.PnlEmp11.Location = New System.Drawing.Point(1115, 240)
        Me.PnlEmp11.Name = "PnlEmp11"
        Me.PnlEmp11.Size = New System.Drawing.Size(271, 97)
        Me.PnlEmp11.TabIndex = 20
        Me.PnlEmp11.Visible = False
        '
        'LblLocEmpresa11
        '
        Me.LblLocEmpresa11.BackColor = System.Drawing.Color.White
        Me.LblLocEmpresa11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLocEmpresa11.Location = New System.Drawing.Point(91, 68)
        Me.LblLocEmpresa11.Name = "LblLocEmpresa11"
        Me.LblLocEmpresa11.Size = New System.Drawing.Size(80, 20)
        Me.LblLocEmpresa11.TabIndex = 170
        Me.LblLocEmpresa11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblLocEmp11
        '
        Me.LblLocEmp11.AutoSize = True
        Me.LblLocEmp11.BackColor = System.Drawing.Color.White
        Me.LblLocEmp11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLocEmp11.Location = New System.Drawing.Point(17, 71)
        Me.LblLocEmp11.Name = "LblLocEmp11"
        Me.LblLocEmp11.Size = New System.Drawing.Size(68, 15)
        Me.LblLocEmp11.TabIndex = 169
        Me.LblLocEmp11.Text = "Localização"
        '
        'LblCodEmpresa11
        '
        Me.LblCodEmpresa11.BackColor = System.Drawing.Color.White
        Me.LblCodEmpresa11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmpresa11.Location = New System.Drawing.Point(70, 44)
        Me.LblCodEmpresa11.Name = "LblCodEmpresa11"
        Me.LblCodEmpresa11.Size = New System.Drawing.Size(80, 20)
        Me.LblCodEmpresa11.TabIndex = 105
        Me.LblCodEmpresa11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCodEmp11
        '
        Me.LblCodEmp11.AutoSize = True
        Me.LblCodEmp11.BackColor = System.Drawing.Color.White
        Me.LblCodEmp11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmp11.Location = New System.Drawing.Point(18, 46)
        Me.LblCodEmp11.Name = "LblCodEmp11"
        Me.LblCodEmp11.Size = New System.Drawing.Size(46, 15)
        Me.LblCodEmp11.TabIndex = 103
        Me.LblCodEmp11.Text = "Código"
        '
        'LblNomeEmpresa11
        '
        Me.LblNomeEmpresa11.BackColor = System.Drawing.Color.White
        Me.LblNomeEmpresa11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomeEmpresa11.Location = New System.Drawing.Point(18, 20)
        Me.LblNomeEmpresa11.Name = "LblNomeEmpresa11"
        Me.LblNomeEmpresa11.Size = New System.Drawing.Size(205, 19)
        Me.LblNomeEmpresa11.TabIndex = 102
        Me.LblNomeEmpresa11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBDelEmp11
        '
        Me.PBDelEmp11.BackColor = System.Drawing.Color.White
        Me.PBDelEmp11.BackgroundImage = CType(resources.GetObject("PBDelEmp11.BackgroundImage"), System.Drawing.Image)
        Me.PBDelEmp11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBDelEmp11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDelEmp11.ErrorImage = Nothing
        Me.PBDelEmp11.Location = New System.Drawing.Point(228, 10)
        Me.PBDelEmp11.Name = "PBDelEmp11"
        Me.PBDelEmp11.Size = New System.Drawing.Size(27, 27)
        Me.PBDelEmp11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDelEmp11.TabIndex = 101
        Me.PBDelEmp11.TabStop = False
        '
        'ShapeContainer14
        '
        Me.ShapeContainer14.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer14.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer14.Name = "ShapeContainer14"
        Me.ShapeContainer14.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSPnl11})
        Me.ShapeContainer14.Size = New System.Drawing.Size(271, 97)
        Me.ShapeContainer14.TabIndex = 106
        Me.ShapeContainer14.TabStop = False
        '
        'RSPnl11
        '
        CType(Me.RSPnl11, Microsoft.VisualBasic.PowerPacks.SimpleShape).BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        CType(Me.RSPnl11, Microsoft.VisualBasic.PowerPacks.SimpleShape).BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        CType(Me.RSPnl11, Microsoft.VisualBasic.PowerPacks.Shape).BorderColor = System.Drawing.Color.Red
        Me.RSPnl11.CornerRadius = 5
        CType(Me.RSPnl11, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(7, 4)
        CType(Me.RSPnl11, Microsoft.VisualBasic.PowerPacks.Shape).Name = "RSPnl11"
        CType(Me.RSPnl11, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(256, 89)
        CType(Me.RSPnl11, Microsoft.VisualBasic.PowerPacks.Shape).Visible = False
        '
        'PnlEmp9
        '
        Me.PnlEmp9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PnlEmp9.BackgroundImage = CType(resources.GetObject("PnlEmp9.BackgroundImage"), System.Drawing.Image)
        Me.PnlEmp9.Controls.Add(Me.LblLocEmpresa9)
        Me.PnlEmp9.Controls.Add(Me.LblLocEmp9)
        Me.PnlEmp9.Controls.Add(Me.LblCodEmpresa9)
        Me.PnlEmp9.Controls.Add(Me.LblCodEmp9)
        Me.PnlEmp9.Controls.Add(Me.LblNomeEmpresa9)
        Me.PnlEmp9.Controls.Add(Me.PBDelEmp9)
        Me.PnlEmp9.Controls.Add(Me.ShapeContainer12)
        Me.PnlEmp9.Cursor = System.Windows.Forms.Cursors.Default
        Me.PnlEmp9.Location = New System.Drawing.Point(1115, 127)
        Me.PnlEmp9.Name = "PnlEmp9"
        Me.PnlEmp9.Size = New System.Drawing.Size(271, 97)
        Me.PnlEmp9.TabIndex = 21
        Me.PnlEmp9.Visible = False
        '
        'LblLocEmpresa9
        '
        Me.LblLocEmpresa9.BackColor = System.Drawing.Color.White
        Me.LblLocEmpresa9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLocEmpresa9.Location = New System.Drawing.Point(91, 68)
        Me.LblLocEmpresa9.Name = "LblLocEmpresa9"
        Me.LblLocEmpresa9.Size = New System.Drawing.Size(80, 20)
        Me.LblLocEmpresa9.TabIndex = 170
        Me.LblLocEmpresa9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblLocEmp9
        '
        Me.LblLocEmp9.AutoSize = True
        Me.LblLocEmp9.BackColor = System.Drawing.Color.White
        Me.LblLocEmp9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLocEmp9.Location = New System.Drawing.Point(17, 71)
        Me.LblLocEmp9.Name = "LblLocEmp9"
        Me.LblLocEmp9.Size = New System.Drawing.Size(68, 15)
        Me.LblLocEmp9.TabIndex = 169
        Me.LblLocEmp9.Text = "Localização"
        '
        'LblCodEmpresa9
        '
        Me.LblCodEmpresa9.BackColor = System.Drawing.Color.White
        Me.LblCodEmpresa9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmpresa9.Location = New System.Drawing.Point(70, 45)
        Me.LblCodEmpresa9.Name = "LblCodEmpresa9"
        Me.LblCodEmpresa9.Size = New System.Drawing.Size(80, 20)
        Me.LblCodEmpresa9.TabIndex = 105
        Me.LblCodEmpresa9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCodEmp9
        '
        Me.LblCodEmp9.AutoSize = True
        Me.LblCodEmp9.BackColor = System.Drawing.Color.White
        Me.LblCodEmp9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmp9.Location = New System.Drawing.Point(18, 47)
        Me.LblCodEmp9.Name = "LblCodEmp9"
        Me.LblCodEmp9.Size = New System.Drawing.Size(46, 15)
        Me.LblCodEmp9.TabIndex = 103
        Me.LblCodEmp9.Text = "Código"
        '
        'LblNomeEmpresa9
        '
        Me.LblNomeEmpresa9.BackColor = System.Drawing.Color.White
        Me.LblNomeEmpresa9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomeEmpresa9.Location = New System.Drawing.Point(18, 20)
        Me.LblNomeEmpresa9.Name = "LblNomeEmpresa9"
        Me.LblNomeEmpresa9.Size = New System.Drawing.Size(205, 19)
        Me.LblNomeEmpresa9.TabIndex = 102
        Me.LblNomeEmpresa9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBDelEmp9
        '
        Me.PBDelEmp9.BackColor = System.Drawing.Color.White
        Me.PBDelEmp9.BackgroundImage = CType(resources.GetObject("PBDelEmp9.BackgroundImage"), System.Drawing.Image)
        Me.PBDelEmp9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBDelEmp9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDelEmp9.ErrorImage = Nothing
        Me.PBDelEmp9.Location = New System.Drawing.Point(228, 10)
        Me.PBDelEmp9.Name = "PBDelEmp9"
        Me.PBDelEmp9.Size = New System.Drawing.Size(27, 27)
        Me.PBDelEmp9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDelEmp9.TabIndex = 101
        Me.PBDelEmp9.TabStop = False
        '
        'ShapeContainer12
        '
        Me.ShapeContainer12.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer12.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer12.Name = "ShapeContainer12"
        Me.ShapeContainer12.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSPnl9})
        Me.ShapeContainer12.Size = New System.Drawing.Size(271, 97)
        Me.ShapeContainer12.TabIndex = 106
        Me.ShapeContainer12.TabStop = False
        '
        'RSPnl9
        '
        CType(Me.RSPnl9, Microsoft.VisualBasic.PowerPacks.SimpleShape).BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        CType(Me.RSPnl9, Microsoft.VisualBasic.PowerPacks.SimpleShape).BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        CType(Me.RSPnl9, Microsoft.VisualBasic.PowerPacks.Shape).BorderColor = System.Drawing.Color.Red
        Me.RSPnl9.CornerRadius = 5
        CType(Me.RSPnl9, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(7, 4)
        CType(Me.RSPnl9, Microsoft.VisualBasic.PowerPacks.Shape).Name = "RSPnl9"
        CType(Me.RSPnl9, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(256, 89)
        CType(Me.RSPnl9, Microsoft.VisualBasic.PowerPacks.Shape).Visible = False
        '
        'PnlEmp8
        '
        Me.PnlEmp8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PnlEmp8.BackgroundImage = CType(resources.GetObject("PnlEmp8.BackgroundImage"), System.Drawing.Image)
        Me.PnlEmp8.Controls.Add(Me.LblLocEmpresa8)
        Me.PnlEmp8.Controls.Add(Me.LblLocEmp8)
        Me.PnlEmp8.Controls.Add(Me.LblCodEmpresa8)
        Me.PnlEmp8.Controls.Add(Me.LblCodEmp8)
        Me.PnlEmp8.Controls.Add(Me.LblNomeEmpresa8)
        Me.PnlEmp8.Controls.Add(Me.PBDelEmp8)
        Me.PnlEmp8.Controls.Add(Me.ShapeContainer11)
        Me.PnlEmp8.Cursor = System.Windows.Forms.Cursors.Default
        Me.PnlEmp8.Location = New System.Drawing.Point(1410, 15)
        Me.PnlEmp8.Name = "PnlEmp8"
        Me.PnlEmp8.Size = New System.Drawing.Size(271, 97)
        Me.PnlEmp8.TabIndex = 22
        Me.PnlEmp8.Visible = False
        '
        'LblLocEmpresa8
        '
        Me.LblLocEmpresa8.BackColor = System.Drawing.Color.White
        Me.LblLocEmpresa8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLocEmpresa8.Location = New System.Drawing.Point(92, 70)
        Me.LblLocEmpresa8.Name = "LblLocEmpresa8"
        Me.LblLocEmpresa8.Size = New System.Drawing.Size(80, 20)
        Me.LblLocEmpresa8.TabIndex = 170
        Me.LblLocEmpresa8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblLocEmp8
        '
        Me.LblLocEmp8.AutoSize = True
        Me.LblLocEmp8.BackColor = System.Drawing.Color.White
        Me.LblLocEmp8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLocEmp8.Location = New System.Drawing.Point(18, 73)
        Me.LblLocEmp8.Name = "LblLocEmp8"
        Me.LblLocEmp8.Size = New System.Drawing.Size(68, 15)
        Me.LblLocEmp8.TabIndex = 169
        Me.LblLocEmp8.Text = "Localização"
        '
        'LblCodEmpresa8
        '
        Me.LblCodEmpresa8.BackColor = System.Drawing.Color.White
        Me.LblCodEmpresa8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmpresa8.Location = New System.Drawing.Point(70, 48)
        Me.LblCodEmpresa8.Name = "LblCodEmpresa8"
        Me.LblCodEmpresa8.Size = New System.Drawing.Size(80, 20)
        Me.LblCodEmpresa8.TabIndex = 105
        Me.LblCodEmpresa8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCodEmp8
        '
        Me.LblCodEmp8.AutoSize = True
        Me.LblCodEmp8.BackColor = System.Drawing.Color.White
        Me.LblCodEmp8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmp8.Location = New System.Drawing.Point(18, 50)
        Me.LblCodEmp8.Name = "LblCodEmp8"
        Me.LblCodEmp8.Size = New System.Drawing.Size(46, 15)
        Me.LblCodEmp8.TabIndex = 103
        Me.LblCodEmp8.Text = "Código"
        '
        'LblNomeEmpresa8
        '
        Me.LblNomeEmpresa8.BackColor = System.Drawing.Color.White
        Me.LblNomeEmpresa8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomeEmpresa8.Location = New System.Drawing.Point(18, 20)
        Me.LblNomeEmpresa8.Name = "LblNomeEmpresa8"
        Me.LblNomeEmpresa8.Size = New System.Drawing.Size(205, 19)
        Me.LblNomeEmpresa8.TabIndex = 102
        Me.LblNomeEmpresa8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBDelEmp8
        '
        Me.PBDelEmp8.BackColor = System.Drawing.Color.White
        Me.PBDelEmp8.BackgroundImage = CType(resources.GetObject("PBDelEmp8.BackgroundImage"), System.Drawing.Image)
        Me.PBDelEmp8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBDelEmp8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDelEmp8.ErrorImage = Nothing
        Me.PBDelEmp8.Location = New System.Drawing.Point(231, 10)
        Me.PBDelEmp8.Name = "PBDelEmp8"
        Me.PBDelEmp8.Size = New System.Drawing.Size(27, 27)
        Me.PBDelEmp8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDelEmp8.TabIndex = 101
        Me.PBDelEmp8.TabStop = False
        '
        'ShapeContainer11
        '
        Me.ShapeContainer11.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer11.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer11.Name = "ShapeContainer11"
        Me.ShapeContainer11.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSPnl8})
        Me.ShapeContainer11.Size = New System.Drawing.Size(271, 97)
        Me.ShapeContainer11.TabIndex = 106
        Me.ShapeContainer11.TabStop = False
        '
        'RSPnl8
        '
        CType(Me.RSPnl8, Microsoft.VisualBasic.PowerPacks.SimpleShape).BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        CType(Me.RSPnl8, Microsoft.VisualBasic.PowerPacks.SimpleShape).BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        CType(Me.RSPnl8, Microsoft.VisualBasic.PowerPacks.Shape).BorderColor = System.Drawing.Color.Red
        Me.RSPnl8.CornerRadius = 5
        CType(Me.RSPnl8, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(7, 4)
        CType(Me.RSPnl8, Microsoft.VisualBasic.PowerPacks.Shape).Name = "RSPnl8"
        CType(Me.RSPnl8, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(256, 89)
        CType(Me.RSPnl8, Microsoft.VisualBasic.PowerPacks.Shape).Visible = False
        '
        'PnlEmp7
        '
        Me.PnlEmp7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PnlEmp7.BackgroundImage = CType(resources.GetObject("PnlEmp7.BackgroundImage"), System.Drawing.Image)
        Me.PnlEmp7.Controls.Add(Me.LblLocEmpresa7)
        Me.PnlEmp7.Controls.Add(Me.LblLocEmp7)
        Me.PnlEmp7.Controls.Add(Me.LblCodEmpresa7)
        Me.PnlEmp7.Controls.Add(Me.LblCodEmp7)
        Me.PnlEmp7.Controls.Add(Me.LblNomeEmpresa7)
        Me.PnlEmp7.Controls.Add(Me.PBDelEmp7)
        Me.PnlEmp7.Controls.Add(Me.ShapeContainer10)
        Me.PnlEmp7.Cursor = System.Windows.Forms.Cursors.Default
        Me.PnlEmp7.Location = New System.Drawing.Point(1115, 15)
        Me.PnlEmp7.Name = "PnlEmp7"
        Me.PnlEmp7.Size = New System.Drawing.Size(271, 97)
        Me.PnlEmp7.TabIndex = 19
        Me.PnlEmp7.Visible = False
        '
        'LblLocEmpresa7
        '
        Me.LblLocEmpresa7.BackColor = System.Drawing.Color.White
        Me.LblLocEmpresa7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLocEmpresa7.Location = New System.Drawing.Point(93, 70)
        Me.LblLocEmpresa7.Name = "LblLocEmpresa7"
        Me.LblLocEmpresa7.Size = New System.Drawing.Size(80, 20)
        Me.LblLocEmpresa7.TabIndex = 170
        Me.LblLocEmpresa7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblLocEmp7
        '
        Me.LblLocEmp7.AutoSize = True
        Me.LblLocEmp7.BackColor = System.Drawing.Color.White
        Me.LblLocEmp7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLocEmp7.Location = New System.Drawing.Point(19, 73)
        Me.LblLocEmp7.Name = "LblLocEmp7"
        Me.LblLocEmp7.Size = New System.Drawing.Size(68, 15)
        Me.LblLocEmp7.TabIndex = 169
        Me.LblLocEmp7.Text = "Localização"
        '
        'LblCodEmpresa7
        '
        Me.LblCodEmpresa7.BackColor = System.Drawing.Color.White
        Me.LblCodEmpresa7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmpresa7.Location = New System.Drawing.Point(70, 48)
        Me.LblCodEmpresa7.Name = "LblCodEmpresa7"
        Me.LblCodEmpresa7.Size = New System.Drawing.Size(80, 20)
        Me.LblCodEmpresa7.TabIndex = 104
        Me.LblCodEmpresa7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCodEmp7
        '
        Me.LblCodEmp7.AutoSize = True
        Me.LblCodEmp7.BackColor = System.Drawing.Color.White
        Me.LblCodEmp7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmp7.Location = New System.Drawing.Point(19, 50)
        Me.LblCodEmp7.Name = "LblCodEmp7"
        Me.LblCodEmp7.Size = New System.Drawing.Size(46, 15)
        Me.LblCodEmp7.TabIndex = 103
        Me.LblCodEmp7.Text = "Código"
        '
        'LblNomeEmpresa7
        '
        Me.LblNomeEmpresa7.BackColor = System.Drawing.Color.White
        Me.LblNomeEmpresa7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomeEmpresa7.Location = New System.Drawing.Point(18, 20)
        Me.LblNomeEmpresa7.Name = "LblNomeEmpresa7"
        Me.LblNomeEmpresa7.Size = New System.Drawing.Size(205, 19)
        Me.LblNomeEmpresa7.TabIndex = 102
        Me.LblNomeEmpresa7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBDelEmp7
        '
        Me.PBDelEmp7.BackColor = System.Drawing.Color.White
        Me.PBDelEmp7.BackgroundImage = CType(resources.GetObject("PBDelEmp7.BackgroundImage"), System.Drawing.Image)
        Me.PBDelEmp7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBDelEmp7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDelEmp7.ErrorImage = Nothing
        Me.PBDelEmp7.Location = New System.Drawing.Point(228, 10)
        Me.PBDelEmp7.Name = "PBDelEmp7"
        Me.PBDelEmp7.Size = New System.Drawing.Size(27, 27)
        Me.PBDelEmp7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDelEmp7.TabIndex = 101
        Me.PBDelEmp7.TabStop = False
        '
        'ShapeContainer10
        '
        Me.ShapeContainer10.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer10.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer10.Name = "ShapeContainer10"
        Me.ShapeContainer10.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSPnl7})
        Me.ShapeContainer10.Size = New System.Drawing.Size(271, 97)
        Me.ShapeContainer10.TabIndex = 105
        Me.ShapeContainer10.TabStop = False
        '
        'RSPnl7
        '
        CType(Me.RSPnl7, Microsoft.VisualBasic.PowerPacks.SimpleShape).BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        CType(Me.RSPnl7, Microsoft.VisualBasic.PowerPacks.SimpleShape).BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        CType(Me.RSPnl7, Microsoft.VisualBasic.PowerPacks.Shape).BorderColor = System.Drawing.Color.Red
        Me.RSPnl7.CornerRadius = 5
        CType(Me.RSPnl7, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(7, 4)
        CType(Me.RSPnl7, Microsoft.VisualBasic.PowerPacks.Shape).Name = "RSPnl7"
        CType(Me.RSPnl7, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(256, 89)
        CType(Me.RSPnl7, Microsoft.VisualBasic.PowerPacks.Shape).Visible = False
        '
        'PnlEmp6
        '
        Me.PnlEmp6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PnlEmp6.BackgroundImage = CType(resources.GetObject("PnlEmp6.BackgroundImage"), System.Drawing.Image)
        Me.PnlEmp6.Controls.Add(Me.LblLocEmpresa6)
        Me.PnlEmp6.Controls.Add(Me.LblLocEmp6)
        Me.PnlEmp6.Controls.Add(Me.LblCodEmpresa6)
        Me.PnlEmp6.Controls.Add(Me.LblCodEmp6)
        Me.PnlEmp6.Controls.Add(Me.LblNomeEmpresa6)
        Me.PnlEmp6.Controls.Add(Me.PBDelEmp6)
        Me.PnlEmp6.Controls.Add(Me.ShapeContainer9)
        Me.PnlEmp6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PnlEmp6.Location = New System.Drawing.Point(409, 240)
        Me.PnlEmp6.Name = "PnlEmp6"
        Me.PnlEmp6.Size = New System.Drawing.Size(270, 97)
        Me.PnlEmp6.TabIndex = 18
        Me.PnlEmp6.Visible = False
        '
        'LblLocEmpresa6
        '
        Me.LblLocEmpresa6.BackColor = System.Drawing.Color.White
        Me.LblLocEmpresa6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLocEmpresa6.Location = New System.Drawing.Point(88, 69)
        Me.LblLocEmpresa6.Name = "LblLocEmpresa6"
        Me.LblLocEmpresa6.Size = New System.Drawing.Size(80, 20)
        Me.LblLocEmpresa6.TabIndex = 174
        Me.LblLocEmpresa6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblLocEmp6
        '
        Me.LblLocEmp6.AutoSize = True
        Me.LblLocEmp6.BackColor = System.Drawing.Color.White
        Me.LblLocEmp6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLocEmp6.Location = New System.Drawing.Point(18, 72)
        Me.LblLocEmp6.Name = "LblLocEmp6"
        Me.LblLocEmp6.Size = New System.Drawing.Size(68, 15)
        Me.LblLocEmp6.TabIndex = 173
        Me.LblLocEmp6.Text = "Localização"
        '
        'LblCodEmpresa6
        '
        Me.LblCodEmpresa6.BackColor = System.Drawing.Color.White
        Me.LblCodEmpresa6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmpresa6.Location = New System.Drawing.Point(70, 46)
        Me.LblCodEmpresa6.Name = "LblCodEmpresa6"
        Me.LblCodEmpresa6.Size = New System.Drawing.Size(80, 20)
        Me.LblCodEmpresa6.TabIndex = 105
        Me.LblCodEmpresa6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCodEmp6
        '
        Me.LblCodEmp6.AutoSize = True
        Me.LblCodEmp6.BackColor = System.Drawing.Color.White
        Me.LblCodEmp6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmp6.Location = New System.Drawing.Point(18, 48)
        Me.LblCodEmp6.Name = "LblCodEmp6"
        Me.LblCodEmp6.Size = New System.Drawing.Size(46, 15)
        Me.LblCodEmp6.TabIndex = 104
        Me.LblCodEmp6.Text = "Código"
        '
        'LblNomeEmpresa6
        '
        Me.LblNomeEmpresa6.BackColor = System.Drawing.Color.White
        Me.LblNomeEmpresa6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomeEmpresa6.Location = New System.Drawing.Point(18, 20)
        Me.LblNomeEmpresa6.Name = "LblNomeEmpresa6"
        Me.LblNomeEmpresa6.Size = New System.Drawing.Size(205, 19)
        Me.LblNomeEmpresa6.TabIndex = 103
        Me.LblNomeEmpresa6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBDelEmp6
        '
        Me.PBDelEmp6.BackColor = System.Drawing.Color.White
        Me.PBDelEmp6.BackgroundImage = CType(resources.GetObject("PBDelEmp6.BackgroundImage"), System.Drawing.Image)
        Me.PBDelEmp6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBDelEmp6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDelEmp6.ErrorImage = Nothing
        Me.PBDelEmp6.Location = New System.Drawing.Point(231, 8)
        Me.PBDelEmp6.Name = "PBDelEmp6"
        Me.PBDelEmp6.Size = New System.Drawing.Size(27, 27)
        Me.PBDelEmp6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDelEmp6.TabIndex = 102
        Me.PBDelEmp6.TabStop = False
        '
        'ShapeContainer9
        '
        Me.ShapeContainer9.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer9.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer9.Name = "ShapeContainer9"
        Me.ShapeContainer9.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSPnl6})
        Me.ShapeContainer9.Size = New System.Drawing.Size(270, 97)
        Me.ShapeContainer9.TabIndex = 106
        Me.ShapeContainer9.TabStop = False
        '
        'RSPnl6
        '
        CType(Me.RSPnl6, Microsoft.VisualBasic.PowerPacks.SimpleShape).BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        CType(Me.RSPnl6, Microsoft.VisualBasic.PowerPacks.SimpleShape).BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        CType(Me.RSPnl6, Microsoft.VisualBasic.PowerPacks.Shape).BorderColor = System.Drawing.Color.Red
        Me.RSPnl6.CornerRadius = 5
        CType(Me.RSPnl6, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(7, 4)
        CType(Me.RSPnl6, Microsoft.VisualBasic.PowerPacks.Shape).Name = "RSPnl6"
        CType(Me.RSPnl6, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(256, 89)
        CType(Me.RSPnl6, Microsoft.VisualBasic.PowerPacks.Shape).Visible = False
        '
        'PnlEmp4
        '
        Me.PnlEmp4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PnlEmp4.BackgroundImage = CType(resources.GetObject("PnlEmp4.BackgroundImage"), System.Drawing.Image)
        Me.PnlEmp4.Controls.Add(Me.LblLocEmpresa4)
        Me.PnlEmp4.Controls.Add(Me.LblLocEmp4)
        Me.PnlEmp4.Controls.Add(Me.LblCodEmpresa4)
        Me.PnlEmp4.Controls.Add(Me.LblCodEmp4)
        Me.PnlEmp4.Controls.Add(Me.LblNomeEmpresa4)
        Me.PnlEmp4.Controls.Add(Me.PBDelEmp4)
        Me.PnlEmp4.Controls.Add(Me.ShapeContainer7)
        Me.PnlEmp4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PnlEmp4.Location = New System.Drawing.Point(409, 127)
        Me.PnlEmp4.Name = "PnlEmp4"
        Me.PnlEmp4.Size = New System.Drawing.Size(270, 97)
        Me.PnlEmp4.TabIndex = 18
        Me.PnlEmp4.Visible = False
        '
        'LblLocEmpresa4
        '
        Me.LblLocEmpresa4.BackColor = System.Drawing.Color.White
        Me.LblLocEmpresa4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLocEmpresa4.Location = New System.Drawing.Point(91, 67)
        Me.LblLocEmpresa4.Name = "LblLocEmpresa4"
        Me.LblLocEmpresa4.Size = New System.Drawing.Size(80, 20)
        Me.LblLocEmpresa4.TabIndex = 174
        Me.LblLocEmpresa4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblLocEmp4
        '
        Me.LblLocEmp4.AutoSize = True
        Me.LblLocEmp4.BackColor = System.Drawing.Color.White
        Me.LblLocEmp4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLocEmp4.Location = New System.Drawing.Point(18, 70)
        Me.LblLocEmp4.Name = "LblLocEmp4"
        Me.LblLocEmp4.Size = New System.Drawing.Size(68, 15)
        Me.LblLocEmp4.TabIndex = 173
        Me.LblLocEmp4.Text = "Localização"
        '
        'LblCodEmpresa4
        '
        Me.LblCodEmpresa4.BackColor = System.Drawing.Color.White
        Me.LblCodEmpresa4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmpresa4.Location = New System.Drawing.Point(70, 45)
        Me.LblCodEmpresa4.Name = "LblCodEmpresa4"
        Me.LblCodEmpresa4.Size = New System.Drawing.Size(80, 20)
        Me.LblCodEmpresa4.TabIndex = 105
        Me.LblCodEmpresa4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCodEmp4
        '
        Me.LblCodEmp4.AutoSize = True
        Me.LblCodEmp4.BackColor = System.Drawing.Color.White
        Me.LblCodEmp4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmp4.Location = New System.Drawing.Point(18, 47)
        Me.LblCodEmp4.Name = "LblCodEmp4"
        Me.LblCodEmp4.Size = New System.Drawing.Size(46, 15)
        Me.LblCodEmp4.TabIndex = 104
        Me.LblCodEmp4.Text = "Código"
        '
        'LblNomeEmpresa4
        '
        Me.LblNomeEmpresa4.BackColor = System.Drawing.Color.White
        Me.LblNomeEmpresa4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomeEmpresa4.Location = New System.Drawing.Point(18, 19)
        Me.LblNomeEmpresa4.Name = "LblNomeEmpresa4"
        Me.LblNomeEmpresa4.Size = New System.Drawing.Size(205, 19)
        Me.LblNomeEmpresa4.TabIndex = 103
        Me.LblNomeEmpresa4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBDelEmp4
        '
        Me.PBDelEmp4.BackColor = System.Drawing.Color.White
        Me.PBDelEmp4.BackgroundImage = CType(resources.GetObject("PBDelEmp4.BackgroundImage"), System.Drawing.Image)
        Me.PBDelEmp4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBDelEmp4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDelEmp4.ErrorImage = Nothing
        Me.PBDelEmp4.Location = New System.Drawing.Point(231, 8)
        Me.PBDelEmp4.Name = "PBDelEmp4"
        Me.PBDelEmp4.Size = New System.Drawing.Size(27, 27)
        Me.PBDelEmp4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDelEmp4.TabIndex = 102
        Me.PBDelEmp4.TabStop = False
        '
        'ShapeContainer7
        '
        Me.ShapeContainer7.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer7.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer7.Name = "ShapeContainer7"
        Me.ShapeContainer7.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSPnl4})
    End Sub


End Class
