<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLogin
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmLogin))
        Me.PnlEsquerdo = New System.Windows.Forms.Panel()
        Me.DGVUtilizadores = New System.Windows.Forms.DataGridView()
        Me.LblVersao = New System.Windows.Forms.Label()
        Me.PBWWW = New System.Windows.Forms.PictureBox()
        Me.PBLinkedin = New System.Windows.Forms.PictureBox()
        Me.PBYoutube = New System.Windows.Forms.PictureBox()
        Me.PBFace = New System.Windows.Forms.PictureBox()
        Me.PBLogo = New System.Windows.Forms.PictureBox()
        Me.PBUser = New System.Windows.Forms.PictureBox()
        Me.TxtUtilizador = New System.Windows.Forms.TextBox()
        Me.TxtPassword = New System.Windows.Forms.TextBox()
        Me.LblPassword = New System.Windows.Forms.Label()
        Me.LblUtilizador = New System.Windows.Forms.Label()
        Me.PBFechar = New System.Windows.Forms.PictureBox()
        Me.PBUtilizadores = New System.Windows.Forms.PictureBox()
        Me.PBPassword = New System.Windows.Forms.PictureBox()
        Me.PBMinimizar = New System.Windows.Forms.PictureBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.BtnLogin = New System.Windows.Forms.Button()
        Me.PBPT = New System.Windows.Forms.PictureBox()
        Me.PBES = New System.Windows.Forms.PictureBox()
        Me.PBFR = New System.Windows.Forms.PictureBox()
        Me.PBEN = New System.Windows.Forms.PictureBox()
        Me.ToolTipLogin = New System.Windows.Forms.ToolTip(Me.components)
        Me.LblDireitos = New System.Windows.Forms.Label()
        Me.PBWin = New System.Windows.Forms.PictureBox()
        Me.PBPasswordHide = New System.Windows.Forms.PictureBox()
        Me.PnlUtilizadores = New System.Windows.Forms.Panel()
        Me.PBDE = New System.Windows.Forms.PictureBox()
        Me.PnlEsquerdo.SuspendLayout()
        CType(Me.DGVUtilizadores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBWWW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBLinkedin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBYoutube, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBFace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBUser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBFechar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBUtilizadores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBPassword, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMinimizar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBPT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBES, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBFR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBWin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBPasswordHide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBDE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PnlEsquerdo
        '
        Me.PnlEsquerdo.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.PnlEsquerdo.Controls.Add(Me.DGVUtilizadores)
        Me.PnlEsquerdo.Controls.Add(Me.LblVersao)
        Me.PnlEsquerdo.Controls.Add(Me.PBWWW)
        Me.PnlEsquerdo.Controls.Add(Me.PBLinkedin)
        Me.PnlEsquerdo.Controls.Add(Me.PBYoutube)
        Me.PnlEsquerdo.Controls.Add(Me.PBFace)
        Me.PnlEsquerdo.Controls.Add(Me.PBLogo)
        Me.PnlEsquerdo.Controls.Add(Me.PBUser)
        Me.PnlEsquerdo.Dock = System.Windows.Forms.DockStyle.Left
        Me.PnlEsquerdo.Location = New System.Drawing.Point(0, 0)
        Me.PnlEsquerdo.Name = "PnlEsquerdo"
        Me.PnlEsquerdo.Size = New System.Drawing.Size(222, 423)
        Me.PnlEsquerdo.TabIndex = 2
        '
        'DGVUtilizadores
        '
        Me.DGVUtilizadores.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        Me.DGVUtilizadores.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGVUtilizadores.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.DGVUtilizadores.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVUtilizadores.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.ControlDarkDark
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVUtilizadores.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGVUtilizadores.ColumnHeadersHeight = 100
        Me.DGVUtilizadores.ColumnHeadersVisible = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVUtilizadores.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGVUtilizadores.Location = New System.Drawing.Point(150, 346)
        Me.DGVUtilizadores.Name = "DGVUtilizadores"
        Me.DGVUtilizadores.ReadOnly = True
        Me.DGVUtilizadores.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DGVUtilizadores.RowHeadersVisible = False
        Me.DGVUtilizadores.RowHeadersWidth = 100
        Me.DGVUtilizadores.Size = New System.Drawing.Size(376, 198)
        Me.DGVUtilizadores.TabIndex = 13
        Me.DGVUtilizadores.Visible = False
        '
        'LblVersao
        '
        Me.LblVersao.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVersao.ForeColor = System.Drawing.Color.White
        Me.LblVersao.Location = New System.Drawing.Point(0, 148)
        Me.LblVersao.Name = "LblVersao"
        Me.LblVersao.Size = New System.Drawing.Size(219, 16)
        Me.LblVersao.TabIndex = 27
        Me.LblVersao.Text = "V1.2.3.4"
        Me.LblVersao.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PBWWW
        '
        Me.PBWWW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBWWW.Image = CType(resources.GetObject("PBWWW.Image"), System.Drawing.Image)
        Me.PBWWW.Location = New System.Drawing.Point(159, 373)
        Me.PBWWW.Name = "PBWWW"
        Me.PBWWW.Size = New System.Drawing.Size(40, 38)
        Me.PBWWW.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBWWW.TabIndex = 25
        Me.PBWWW.TabStop = False
        '
        'PBLinkedin
        '
        Me.PBLinkedin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBLinkedin.Image = CType(resources.GetObject("PBLinkedin.Image"), System.Drawing.Image)
        Me.PBLinkedin.Location = New System.Drawing.Point(114, 373)
        Me.PBLinkedin.Name = "PBLinkedin"
        Me.PBLinkedin.Size = New System.Drawing.Size(40, 38)
        Me.PBLinkedin.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBLinkedin.TabIndex = 24
        Me.PBLinkedin.TabStop = False
        '
        'PBYoutube
        '
        Me.PBYoutube.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBYoutube.Image = CType(resources.GetObject("PBYoutube.Image"), System.Drawing.Image)
        Me.PBYoutube.Location = New System.Drawing.Point(68, 373)
        Me.PBYoutube.Name = "PBYoutube"
        Me.PBYoutube.Size = New System.Drawing.Size(40, 38)
        Me.PBYoutube.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBYoutube.TabIndex = 23
        Me.PBYoutube.TabStop = False
        '
        'PBFace
        '
        Me.PBFace.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBFace.Image = CType(resources.GetObject("PBFace.Image"), System.Drawing.Image)
        Me.PBFace.Location = New System.Drawing.Point(22, 373)
        Me.PBFace.Name = "PBFace"
        Me.PBFace.Size = New System.Drawing.Size(40, 38)
        Me.PBFace.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBFace.TabIndex = 22
        Me.PBFace.TabStop = False
        '
        'PBLogo
        '
        Me.PBLogo.Image = CType(resources.GetObject("PBLogo.Image"), System.Drawing.Image)
        Me.PBLogo.Location = New System.Drawing.Point(0, 224)
        Me.PBLogo.Name = "PBLogo"
        Me.PBLogo.Size = New System.Drawing.Size(222, 116)
        Me.PBLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBLogo.TabIndex = 3
        Me.PBLogo.TabStop = False
        '
        'PBUser
        '
        Me.PBUser.Image = CType(resources.GetObject("PBUser.Image"), System.Drawing.Image)
        Me.PBUser.Location = New System.Drawing.Point(51, 12)
        Me.PBUser.Name = "PBUser"
        Me.PBUser.Size = New System.Drawing.Size(111, 133)
        Me.PBUser.TabIndex = 11
        Me.PBUser.TabStop = False
        '
        'TxtUtilizador
        '
        Me.TxtUtilizador.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtUtilizador.Location = New System.Drawing.Point(380, 154)
        Me.TxtUtilizador.MaxLength = 20
        Me.TxtUtilizador.Name = "TxtUtilizador"
        Me.TxtUtilizador.Size = New System.Drawing.Size(196, 29)
        Me.TxtUtilizador.TabIndex = 3
        Me.TxtUtilizador.Text = "NOME"
        Me.TxtUtilizador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtPassword
        '
        Me.TxtPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPassword.Location = New System.Drawing.Point(380, 189)
        Me.TxtPassword.MaxLength = 20
        Me.TxtPassword.Name = "TxtPassword"
        Me.TxtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtPassword.Size = New System.Drawing.Size(196, 29)
        Me.TxtPassword.TabIndex = 4
        Me.TxtPassword.Text = "Password"
        Me.TxtPassword.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblPassword
        '
        Me.LblPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPassword.Location = New System.Drawing.Point(227, 189)
        Me.LblPassword.Name = "LblPassword"
        Me.LblPassword.Size = New System.Drawing.Size(151, 29)
        Me.LblPassword.TabIndex = 6
        Me.LblPassword.Text = "Palavra Passe"
        Me.LblPassword.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblUtilizador
        '
        Me.LblUtilizador.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUtilizador.Location = New System.Drawing.Point(232, 154)
        Me.LblUtilizador.Name = "LblUtilizador"
        Me.LblUtilizador.Size = New System.Drawing.Size(146, 29)
        Me.LblUtilizador.TabIndex = 5
        Me.LblUtilizador.Text = "Utilizador"
        Me.LblUtilizador.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PBFechar
        '
        Me.PBFechar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBFechar.Image = CType(resources.GetObject("PBFechar.Image"), System.Drawing.Image)
        Me.PBFechar.Location = New System.Drawing.Point(582, 12)
        Me.PBFechar.Name = "PBFechar"
        Me.PBFechar.Size = New System.Drawing.Size(32, 34)
        Me.PBFechar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBFechar.TabIndex = 11
        Me.PBFechar.TabStop = False
        '
        'PBUtilizadores
        '
        Me.PBUtilizadores.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBUtilizadores.Image = CType(resources.GetObject("PBUtilizadores.Image"), System.Drawing.Image)
        Me.PBUtilizadores.Location = New System.Drawing.Point(582, 154)
        Me.PBUtilizadores.Name = "PBUtilizadores"
        Me.PBUtilizadores.Size = New System.Drawing.Size(32, 29)
        Me.PBUtilizadores.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBUtilizadores.TabIndex = 12
        Me.PBUtilizadores.TabStop = False
        '
        'PBPassword
        '
        Me.PBPassword.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBPassword.Image = CType(resources.GetObject("PBPassword.Image"), System.Drawing.Image)
        Me.PBPassword.Location = New System.Drawing.Point(582, 189)
        Me.PBPassword.Name = "PBPassword"
        Me.PBPassword.Size = New System.Drawing.Size(32, 29)
        Me.PBPassword.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBPassword.TabIndex = 13
        Me.PBPassword.TabStop = False
        '
        'PBMinimizar
        '
        Me.PBMinimizar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMinimizar.Image = CType(resources.GetObject("PBMinimizar.Image"), System.Drawing.Image)
        Me.PBMinimizar.Location = New System.Drawing.Point(544, 12)
        Me.PBMinimizar.Name = "PBMinimizar"
        Me.PBMinimizar.Size = New System.Drawing.Size(32, 34)
        Me.PBMinimizar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMinimizar.TabIndex = 16
        Me.PBMinimizar.TabStop = False
        '
        'BtnLogin
        '
        Me.BtnLogin.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.BtnLogin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnLogin.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.BtnLogin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLogin.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLogin.ForeColor = System.Drawing.Color.White
        Me.BtnLogin.Location = New System.Drawing.Point(380, 224)
        Me.BtnLogin.Name = "BtnLogin"
        Me.BtnLogin.Size = New System.Drawing.Size(196, 38)
        Me.BtnLogin.TabIndex = 5
        Me.BtnLogin.Text = "CONFIRMAR"
        Me.BtnLogin.UseVisualStyleBackColor = False
        '
        'PBPT
        '
        Me.PBPT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBPT.Image = CType(resources.GetObject("PBPT.Image"), System.Drawing.Image)
        Me.PBPT.Location = New System.Drawing.Point(430, 377)
        Me.PBPT.Name = "PBPT"
        Me.PBPT.Size = New System.Drawing.Size(32, 23)
        Me.PBPT.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBPT.TabIndex = 17
        Me.PBPT.TabStop = False
        '
        'PBES
        '
        Me.PBES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBES.Image = CType(resources.GetObject("PBES.Image"), System.Drawing.Image)
        Me.PBES.Location = New System.Drawing.Point(468, 377)
        Me.PBES.Name = "PBES"
        Me.PBES.Size = New System.Drawing.Size(32, 23)
        Me.PBES.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBES.TabIndex = 18
        Me.PBES.TabStop = False
        '
        'PBFR
        '
        Me.PBFR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBFR.Image = CType(resources.GetObject("PBFR.Image"), System.Drawing.Image)
        Me.PBFR.Location = New System.Drawing.Point(506, 377)
        Me.PBFR.Name = "PBFR"
        Me.PBFR.Size = New System.Drawing.Size(32, 23)
        Me.PBFR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBFR.TabIndex = 19
        Me.PBFR.TabStop = False
        '
        'PBEN
        '
        Me.PBEN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBEN.Image = CType(resources.GetObject("PBEN.Image"), System.Drawing.Image)
        Me.PBEN.Location = New System.Drawing.Point(544, 377)
        Me.PBEN.Name = "PBEN"
        Me.PBEN.Size = New System.Drawing.Size(32, 23)
        Me.PBEN.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBEN.TabIndex = 20
        Me.PBEN.TabStop = False
        '
        'LblDireitos
        '
        Me.LblDireitos.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDireitos.ForeColor = System.Drawing.Color.Black
        Me.LblDireitos.Location = New System.Drawing.Point(232, 403)
        Me.LblDireitos.Name = "LblDireitos"
        Me.LblDireitos.Size = New System.Drawing.Size(386, 20)
        Me.LblDireitos.TabIndex = 21
        Me.LblDireitos.Text = "© ANO TODOS OS DIREITOS RESERVADOS"
        Me.LblDireitos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PBWin
        '
        Me.PBWin.Image = CType(resources.GetObject("PBWin.Image"), System.Drawing.Image)
        Me.PBWin.Location = New System.Drawing.Point(232, 285)
        Me.PBWin.Name = "PBWin"
        Me.PBWin.Size = New System.Drawing.Size(134, 126)
        Me.PBWin.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBWin.TabIndex = 26
        Me.PBWin.TabStop = False
        '
        'PBPasswordHide
        '
        Me.PBPasswordHide.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBPasswordHide.Image = CType(resources.GetObject("PBPasswordHide.Image"), System.Drawing.Image)
        Me.PBPasswordHide.Location = New System.Drawing.Point(582, 189)
        Me.PBPasswordHide.Name = "PBPasswordHide"
        Me.PBPasswordHide.Size = New System.Drawing.Size(32, 29)
        Me.PBPasswordHide.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBPasswordHide.TabIndex = 27
        Me.PBPasswordHide.TabStop = False
        Me.PBPasswordHide.Visible = False
        '
        'PnlUtilizadores
        '
        Me.PnlUtilizadores.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PnlUtilizadores.Location = New System.Drawing.Point(380, 99)
        Me.PnlUtilizadores.Name = "PnlUtilizadores"
        Me.PnlUtilizadores.Size = New System.Drawing.Size(393, 219)
        Me.PnlUtilizadores.TabIndex = 30
        Me.PnlUtilizadores.Visible = False
        '
        'PBDE
        '
        Me.PBDE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDE.Image = CType(resources.GetObject("PBDE.Image"), System.Drawing.Image)
        Me.PBDE.Location = New System.Drawing.Point(582, 377)
        Me.PBDE.Name = "PBDE"
        Me.PBDE.Size = New System.Drawing.Size(32, 23)
        Me.PBDE.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDE.TabIndex = 31
        Me.PBDE.TabStop = False
        '
        'FrmLogin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(625, 423)
        Me.Controls.Add(Me.PnlUtilizadores)
        Me.Controls.Add(Me.PBDE)
        Me.Controls.Add(Me.PBWin)
        Me.Controls.Add(Me.LblDireitos)
        Me.Controls.Add(Me.PBEN)
        Me.Controls.Add(Me.BtnLogin)
        Me.Controls.Add(Me.PBFR)
        Me.Controls.Add(Me.PBMinimizar)
        Me.Controls.Add(Me.PBPT)
        Me.Controls.Add(Me.PBPassword)
        Me.Controls.Add(Me.PBES)
        Me.Controls.Add(Me.PBUtilizadores)
        Me.Controls.Add(Me.PBFechar)
        Me.Controls.Add(Me.LblPassword)
        Me.Controls.Add(Me.LblUtilizador)
        Me.Controls.Add(Me.TxtPassword)
        Me.Controls.Add(Me.TxtUtilizador)
        Me.Controls.Add(Me.PnlEsquerdo)
        Me.Controls.Add(Me.PBPasswordHide)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmLogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CYRELIN"
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PnlEsquerdo.ResumeLayout(False)
        CType(Me.DGVUtilizadores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBWWW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBLinkedin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBYoutube, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBFace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBUser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBFechar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBUtilizadores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBPassword, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMinimizar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBPT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBES, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBFR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBWin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBPasswordHide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBDE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private WithEvents PnlEsquerdo As System.Windows.Forms.Panel
    Friend WithEvents PBLogo As System.Windows.Forms.PictureBox
    Friend WithEvents TxtUtilizador As System.Windows.Forms.TextBox
    Friend WithEvents TxtPassword As System.Windows.Forms.TextBox
    Private WithEvents PBUser As System.Windows.Forms.PictureBox
    Friend WithEvents LblPassword As System.Windows.Forms.Label
    Friend WithEvents LblUtilizador As System.Windows.Forms.Label
    Friend WithEvents PBFechar As System.Windows.Forms.PictureBox
    Friend WithEvents PBUtilizadores As System.Windows.Forms.PictureBox
    Friend WithEvents PBPassword As System.Windows.Forms.PictureBox
    Friend WithEvents PBMinimizar As System.Windows.Forms.PictureBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents BtnLogin As System.Windows.Forms.Button
    Friend WithEvents PBPT As System.Windows.Forms.PictureBox
    Friend WithEvents PBES As System.Windows.Forms.PictureBox
    Friend WithEvents PBFR As System.Windows.Forms.PictureBox
    Friend WithEvents PBEN As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTipLogin As System.Windows.Forms.ToolTip
    Friend WithEvents LblDireitos As System.Windows.Forms.Label
    Friend WithEvents PBLinkedin As System.Windows.Forms.PictureBox
    Friend WithEvents PBYoutube As System.Windows.Forms.PictureBox
    Friend WithEvents PBFace As System.Windows.Forms.PictureBox
    Friend WithEvents PBWWW As System.Windows.Forms.PictureBox
    Friend WithEvents PBWin As System.Windows.Forms.PictureBox
    Friend WithEvents LblVersao As System.Windows.Forms.Label
    Friend WithEvents PBPasswordHide As PictureBox
    Friend WithEvents PnlUtilizadores As Panel
    Friend WithEvents DGVUtilizadores As DataGridView
    Friend WithEvents PBDE As PictureBox
End Class
