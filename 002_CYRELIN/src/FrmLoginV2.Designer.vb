<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLoginV2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmLoginV2))
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PnlEsquerdoLogo = New System.Windows.Forms.Panel()
        Me.PBEmpresa = New System.Windows.Forms.PictureBox()
        Me.PBLogo = New System.Windows.Forms.PictureBox()
        Me.LblVersao = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSLogo = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.LblRecuperarPassword = New System.Windows.Forms.Label()
        Me.LblRecPassDesign = New System.Windows.Forms.Label()
        Me.LblTextoRec2 = New System.Windows.Forms.Label()
        Me.LblTextoRec = New System.Windows.Forms.Label()
        Me.LblCancelar = New System.Windows.Forms.Label()
        Me.PBCancelar = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BtnValidar = New System.Windows.Forms.Button()
        Me.PBValidar = New System.Windows.Forms.PictureBox()
        Me.TxtEmail = New System.Windows.Forms.TextBox()
        Me.LblEmail = New System.Windows.Forms.Label()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSEmail = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSRecuperarPass = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PBFoto = New System.Windows.Forms.PictureBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.LblWelcome = New System.Windows.Forms.Label()
        Me.LblWelcome2 = New System.Windows.Forms.Label()
        Me.LblInfo1 = New System.Windows.Forms.Label()
        Me.Lblinfo2 = New System.Windows.Forms.Label()
        Me.LblUtilizador = New System.Windows.Forms.Label()
        Me.LblPassword = New System.Windows.Forms.Label()
        Me.TxtPassword = New System.Windows.Forms.TextBox()
        Me.LblRecuperarPass = New System.Windows.Forms.Label()
        Me.BtnLogin = New System.Windows.Forms.Button()
        Me.TxtUtilizador = New System.Windows.Forms.TextBox()
        Me.LblErroLoginNome = New System.Windows.Forms.Label()
        Me.PnlDireitoPrincipal = New System.Windows.Forms.Panel()
        Me.BtnLigacao = New System.Windows.Forms.Button()
        Me.LblIntroduzaLiga2 = New System.Windows.Forms.Label()
        Me.LblIntroduzaLiga1 = New System.Windows.Forms.Label()
        Me.LblIndicacao2 = New System.Windows.Forms.Label()
        Me.LblIndicacao1 = New System.Windows.Forms.Label()
        Me.LblIP = New System.Windows.Forms.Label()
        Me.TxtIPLigacao = New System.Windows.Forms.TextBox()
        Me.DGVUtilizadores = New System.Windows.Forms.DataGridView()
        Me.Imagem = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodOP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PBFechar = New System.Windows.Forms.PictureBox()
        Me.LblVoltar = New System.Windows.Forms.Label()
        Me.PBVoltar = New System.Windows.Forms.PictureBox()
        Me.LblDesignSelecao = New System.Windows.Forms.Label()
        Me.LblDesignRegistados = New System.Windows.Forms.Label()
        Me.PBDE = New System.Windows.Forms.PictureBox()
        Me.PBPT = New System.Windows.Forms.PictureBox()
        Me.PBEN = New System.Windows.Forms.PictureBox()
        Me.PBES = New System.Windows.Forms.PictureBox()
        Me.PBFR = New System.Windows.Forms.PictureBox()
        Me.PBLogin = New System.Windows.Forms.PictureBox()
        Me.PBListUtilizadores = New System.Windows.Forms.PictureBox()
        Me.PBErrologin = New System.Windows.Forms.PictureBox()
        Me.PBRoundBottom = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSLigaIP = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSIPLigacao = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSLigacao = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCancelarVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSUserRegist = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSEntrar = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSUtilizador_2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSUtilizador = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSPassword = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSBorderForm = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TTInfo = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        Me.PnlEsquerdoLogo.SuspendLayout()
        CType(Me.PBEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBValidar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PBFoto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlDireitoPrincipal.SuspendLayout()
        CType(Me.DGVUtilizadores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBFechar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBVoltar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBDE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBPT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBES, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBFR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBLogin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBListUtilizadores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBErrologin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRoundBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel1.Controls.Add(Me.PnlEsquerdoLogo)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(553, 768)
        Me.Panel1.TabIndex = 0
        '
        'PnlEsquerdoLogo
        '
        Me.PnlEsquerdoLogo.BackColor = System.Drawing.Color.Transparent
        Me.PnlEsquerdoLogo.Controls.Add(Me.PBEmpresa)
        Me.PnlEsquerdoLogo.Controls.Add(Me.PBLogo)
        Me.PnlEsquerdoLogo.Controls.Add(Me.LblVersao)
        Me.PnlEsquerdoLogo.Controls.Add(Me.ShapeContainer2)
        Me.PnlEsquerdoLogo.Location = New System.Drawing.Point(376, 185)
        Me.PnlEsquerdoLogo.Name = "PnlEsquerdoLogo"
        Me.PnlEsquerdoLogo.Size = New System.Drawing.Size(177, 600)
        Me.PnlEsquerdoLogo.TabIndex = 3
        '
        'PBEmpresa
        '
        Me.PBEmpresa.BackColor = System.Drawing.Color.Black
        Me.PBEmpresa.Image = My.Resources.Resources.white_logotipo_marques_36x36
        Me.PBEmpresa.Location = New System.Drawing.Point(45, 71)
        Me.PBEmpresa.Name = "PBEmpresa"
        Me.PBEmpresa.Size = New System.Drawing.Size(98, 37)
        Me.PBEmpresa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBEmpresa.TabIndex = 30
        Me.PBEmpresa.TabStop = False
        '
        'PBLogo
        '
        Me.PBLogo.BackColor = System.Drawing.Color.Black
        Me.PBLogo.Image = My.Resources.Resources.logo_login
        Me.PBLogo.Location = New System.Drawing.Point(21, 156)
        Me.PBLogo.Name = "PBLogo"
        Me.PBLogo.Size = New System.Drawing.Size(150, 101)
        Me.PBLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBLogo.TabIndex = 29
        Me.PBLogo.TabStop = False
        '
        'LblVersao
        '
        Me.LblVersao.BackColor = System.Drawing.Color.Black
        Me.LblVersao.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVersao.ForeColor = System.Drawing.Color.White
        Me.LblVersao.Location = New System.Drawing.Point(22, 316)
        Me.LblVersao.Name = "LblVersao"
        Me.LblVersao.Size = New System.Drawing.Size(148, 17)
        Me.LblVersao.TabIndex = 28
        Me.LblVersao.Text = "V1.2.3.4"
        Me.LblVersao.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSLogo})
        Me.ShapeContainer2.Size = New System.Drawing.Size(177, 600)
        Me.ShapeContainer2.TabIndex = 30
        Me.ShapeContainer2.TabStop = False
        '
        'RSLogo
        '
        Me.RSLogo.BackColor = System.Drawing.Color.White
        Me.RSLogo.BorderColor = System.Drawing.Color.Transparent
        Me.RSLogo.CornerRadius = 2
        Me.RSLogo.FillColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.RSLogo.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RSLogo.Location = New System.Drawing.Point(12, 59)
        Me.RSLogo.Name = "RSLogo"
        Me.RSLogo.Size = New System.Drawing.Size(170, 279)
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel4.Controls.Add(Me.LblRecuperarPassword)
        Me.Panel4.Controls.Add(Me.LblRecPassDesign)
        Me.Panel4.Controls.Add(Me.LblTextoRec2)
        Me.Panel4.Controls.Add(Me.LblTextoRec)
        Me.Panel4.Controls.Add(Me.LblCancelar)
        Me.Panel4.Controls.Add(Me.PBCancelar)
        Me.Panel4.Controls.Add(Me.PictureBox1)
        Me.Panel4.Controls.Add(Me.BtnValidar)
        Me.Panel4.Controls.Add(Me.PBValidar)
        Me.Panel4.Controls.Add(Me.TxtEmail)
        Me.Panel4.Controls.Add(Me.LblEmail)
        Me.Panel4.Controls.Add(Me.ShapeContainer3)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(0, 132)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(553, 636)
        Me.Panel4.TabIndex = 2
        '
        'LblRecuperarPassword
        '
        Me.LblRecuperarPassword.BackColor = System.Drawing.Color.White
        Me.LblRecuperarPassword.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRecuperarPassword.Location = New System.Drawing.Point(52, 104)
        Me.LblRecuperarPassword.Name = "LblRecuperarPassword"
        Me.LblRecuperarPassword.Size = New System.Drawing.Size(256, 29)
        Me.LblRecuperarPassword.TabIndex = 10
        Me.LblRecuperarPassword.Text = "Recuperar Password"
        Me.LblRecuperarPassword.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblRecuperarPassword.Visible = False
        '
        'LblRecPassDesign
        '
        Me.LblRecPassDesign.BackColor = System.Drawing.Color.White
        Me.LblRecPassDesign.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRecPassDesign.Location = New System.Drawing.Point(54, 132)
        Me.LblRecPassDesign.Name = "LblRecPassDesign"
        Me.LblRecPassDesign.Size = New System.Drawing.Size(287, 20)
        Me.LblRecPassDesign.TabIndex = 168
        Me.LblRecPassDesign.Text = "Introduza o email associado ao seu utilizador"
        Me.LblRecPassDesign.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblRecPassDesign.Visible = False
        '
        'LblTextoRec2
        '
        Me.LblTextoRec2.BackColor = System.Drawing.Color.White
        Me.LblTextoRec2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTextoRec2.Location = New System.Drawing.Point(54, 177)
        Me.LblTextoRec2.Name = "LblTextoRec2"
        Me.LblTextoRec2.Size = New System.Drawing.Size(287, 20)
        Me.LblTextoRec2.TabIndex = 170
        Me.LblTextoRec2.Text = "deverá utilizar para entrar novamente no CYRELIN"
        Me.LblTextoRec2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblTextoRec2.Visible = False
        '
        'LblTextoRec
        '
        Me.LblTextoRec.BackColor = System.Drawing.Color.White
        Me.LblTextoRec.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTextoRec.Location = New System.Drawing.Point(54, 161)
        Me.LblTextoRec.Name = "LblTextoRec"
        Me.LblTextoRec.Size = New System.Drawing.Size(287, 20)
        Me.LblTextoRec.TabIndex = 169
        Me.LblTextoRec.Text = "Será enviado um email com a sua nova password, que"
        Me.LblTextoRec.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblTextoRec.Visible = False
        '
        'LblCancelar
        '
        Me.LblCancelar.BackColor = System.Drawing.Color.White
        Me.LblCancelar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblCancelar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCancelar.ForeColor = System.Drawing.Color.Black
        Me.LblCancelar.Location = New System.Drawing.Point(92, 391)
        Me.LblCancelar.Name = "LblCancelar"
        Me.LblCancelar.Size = New System.Drawing.Size(75, 19)
        Me.LblCancelar.TabIndex = 167
        Me.LblCancelar.Text = "CANCELAR"
        Me.LblCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblCancelar.Visible = False
        '
        'PBCancelar
        '
        Me.PBCancelar.BackColor = System.Drawing.Color.White
        Me.PBCancelar.ErrorImage = Nothing
        Me.PBCancelar.Image = My.Resources.Resources.cancelar_12x12
        Me.PBCancelar.Location = New System.Drawing.Point(66, 389)
        Me.PBCancelar.Name = "PBCancelar"
        Me.PBCancelar.Size = New System.Drawing.Size(20, 20)
        Me.PBCancelar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBCancelar.TabIndex = 166
        Me.PBCancelar.TabStop = False
        Me.PBCancelar.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(57, 380)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(110, 42)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'BtnValidar
        '
        Me.BtnValidar.BackColor = System.Drawing.Color.White
        Me.BtnValidar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnValidar.FlatAppearance.BorderSize = 0
        Me.BtnValidar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.BtnValidar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.BtnValidar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnValidar.Font = New System.Drawing.Font("Segoe UI Emoji", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValidar.ForeColor = System.Drawing.Color.Black
        Me.BtnValidar.Location = New System.Drawing.Point(63, 316)
        Me.BtnValidar.Name = "BtnValidar"
        Me.BtnValidar.Size = New System.Drawing.Size(268, 32)
        Me.BtnValidar.TabIndex = 23
        Me.BtnValidar.Text = "RECUPERAR PASSWORD"
        Me.BtnValidar.UseVisualStyleBackColor = False
        Me.BtnValidar.Visible = False
        '
        'PBValidar
        '
        Me.PBValidar.Image = CType(resources.GetObject("PBValidar.Image"), System.Drawing.Image)
        Me.PBValidar.Location = New System.Drawing.Point(61, 310)
        Me.PBValidar.Name = "PBValidar"
        Me.PBValidar.Size = New System.Drawing.Size(276, 42)
        Me.PBValidar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBValidar.TabIndex = 21
        Me.PBValidar.TabStop = False
        Me.PBValidar.Visible = False
        '
        'TxtEmail
        '
        Me.TxtEmail.BackColor = System.Drawing.Color.White
        Me.TxtEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtEmail.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEmail.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtEmail.Location = New System.Drawing.Point(52, 264)
        Me.TxtEmail.MaxLength = 50
        Me.TxtEmail.Name = "TxtEmail"
        Me.TxtEmail.Size = New System.Drawing.Size(271, 22)
        Me.TxtEmail.TabIndex = 101
        Me.TxtEmail.Visible = False
        '
        'LblEmail
        '
        Me.LblEmail.BackColor = System.Drawing.Color.White
        Me.LblEmail.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEmail.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblEmail.Location = New System.Drawing.Point(58, 230)
        Me.LblEmail.Name = "LblEmail"
        Me.LblEmail.Size = New System.Drawing.Size(151, 22)
        Me.LblEmail.TabIndex = 14
        Me.LblEmail.Text = "Email"
        Me.LblEmail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblEmail.Visible = False
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSEmail, Me.RSRecuperarPass})
        Me.ShapeContainer3.Size = New System.Drawing.Size(553, 636)
        Me.ShapeContainer3.TabIndex = 0
        Me.ShapeContainer3.TabStop = False
        '
        'RSEmail
        '
        Me.RSEmail.BackColor = System.Drawing.Color.White
        Me.RSEmail.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSEmail.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSEmail.CornerRadius = 5
        Me.RSEmail.Location = New System.Drawing.Point(47, 260)
        Me.RSEmail.Name = "RSEmail"
        Me.RSEmail.Size = New System.Drawing.Size(281, 31)
        Me.RSEmail.Visible = False
        '
        'RSRecuperarPass
        '
        Me.RSRecuperarPass.BackColor = System.Drawing.Color.White
        Me.RSRecuperarPass.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSRecuperarPass.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSRecuperarPass.CornerRadius = 3
        Me.RSRecuperarPass.Location = New System.Drawing.Point(19, 51)
        Me.RSRecuperarPass.Name = "RSRecuperarPass"
        Me.RSRecuperarPass.Size = New System.Drawing.Size(353, 399)
        Me.RSRecuperarPass.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel2.Controls.Add(Me.PBFoto)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(553, 247)
        Me.Panel2.TabIndex = 0
        '
        'PBFoto
        '
        Me.PBFoto.Image = My.Resources.Resources.UserSemFotoBlack
        Me.PBFoto.Location = New System.Drawing.Point(111, 36)
        Me.PBFoto.Name = "PBFoto"
        Me.PBFoto.Size = New System.Drawing.Size(72, 68)
        Me.PBFoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBFoto.TabIndex = 171
        Me.PBFoto.TabStop = False
        Me.PBFoto.Visible = False
        '
        'LblWelcome
        '
        Me.LblWelcome.BackColor = System.Drawing.Color.White
        Me.LblWelcome.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblWelcome.Location = New System.Drawing.Point(50, 210)
        Me.LblWelcome.Name = "LblWelcome"
        Me.LblWelcome.Size = New System.Drawing.Size(254, 32)
        Me.LblWelcome.TabIndex = 6
        Me.LblWelcome.Text = "Bem vindo ao"
        Me.LblWelcome.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblWelcome2
        '
        Me.LblWelcome2.BackColor = System.Drawing.Color.White
        Me.LblWelcome2.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblWelcome2.Location = New System.Drawing.Point(50, 237)
        Me.LblWelcome2.Name = "LblWelcome2"
        Me.LblWelcome2.Size = New System.Drawing.Size(254, 33)
        Me.LblWelcome2.TabIndex = 7
        Me.LblWelcome2.Text = "CYRELIN"
        Me.LblWelcome2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LblInfo1
        '
        Me.LblInfo1.BackColor = System.Drawing.Color.White
        Me.LblInfo1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInfo1.Location = New System.Drawing.Point(50, 284)
        Me.LblInfo1.Name = "LblInfo1"
        Me.LblInfo1.Size = New System.Drawing.Size(254, 29)
        Me.LblInfo1.TabIndex = 8
        Me.LblInfo1.Text = "Introduza o seu nome"
        Me.LblInfo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lblinfo2
        '
        Me.Lblinfo2.BackColor = System.Drawing.Color.White
        Me.Lblinfo2.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lblinfo2.Location = New System.Drawing.Point(50, 307)
        Me.Lblinfo2.Name = "Lblinfo2"
        Me.Lblinfo2.Size = New System.Drawing.Size(254, 22)
        Me.Lblinfo2.TabIndex = 9
        Me.Lblinfo2.Text = "de Utilizador"
        Me.Lblinfo2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblUtilizador
        '
        Me.LblUtilizador.BackColor = System.Drawing.Color.White
        Me.LblUtilizador.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUtilizador.Location = New System.Drawing.Point(45, 366)
        Me.LblUtilizador.Name = "LblUtilizador"
        Me.LblUtilizador.Size = New System.Drawing.Size(146, 14)
        Me.LblUtilizador.TabIndex = 12
        Me.LblUtilizador.Text = "Utilizador"
        Me.LblUtilizador.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblPassword
        '
        Me.LblPassword.BackColor = System.Drawing.Color.White
        Me.LblPassword.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPassword.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblPassword.Location = New System.Drawing.Point(45, 429)
        Me.LblPassword.Name = "LblPassword"
        Me.LblPassword.Size = New System.Drawing.Size(151, 22)
        Me.LblPassword.TabIndex = 13
        Me.LblPassword.Text = "Password"
        Me.LblPassword.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtPassword
        '
        Me.TxtPassword.BackColor = System.Drawing.Color.White
        Me.TxtPassword.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtPassword.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPassword.Location = New System.Drawing.Point(58, 459)
        Me.TxtPassword.MaxLength = 30
        Me.TxtPassword.Name = "TxtPassword"
        Me.TxtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtPassword.Size = New System.Drawing.Size(228, 18)
        Me.TxtPassword.TabIndex = 11
        Me.TxtPassword.Text = "Password"
        '
        'LblRecuperarPass
        '
        Me.LblRecuperarPass.BackColor = System.Drawing.Color.White
        Me.LblRecuperarPass.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblRecuperarPass.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRecuperarPass.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblRecuperarPass.Location = New System.Drawing.Point(46, 485)
        Me.LblRecuperarPass.Name = "LblRecuperarPass"
        Me.LblRecuperarPass.Size = New System.Drawing.Size(151, 15)
        Me.LblRecuperarPass.TabIndex = 15
        Me.LblRecuperarPass.Text = "Recuperar Password"
        Me.LblRecuperarPass.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblRecuperarPass.Visible = False
        '
        'BtnLogin
        '
        Me.BtnLogin.BackColor = System.Drawing.Color.White
        Me.BtnLogin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnLogin.FlatAppearance.BorderSize = 0
        Me.BtnLogin.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.BtnLogin.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.BtnLogin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLogin.Font = New System.Drawing.Font("Segoe UI Emoji", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLogin.ForeColor = System.Drawing.Color.Black
        Me.BtnLogin.Location = New System.Drawing.Point(46, 516)
        Me.BtnLogin.Name = "BtnLogin"
        Me.BtnLogin.Size = New System.Drawing.Size(269, 32)
        Me.BtnLogin.TabIndex = 18
        Me.BtnLogin.Text = "ENTRAR"
        Me.BtnLogin.UseVisualStyleBackColor = False
        '
        'TxtUtilizador
        '
        Me.TxtUtilizador.BackColor = System.Drawing.Color.White
        Me.TxtUtilizador.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtUtilizador.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtUtilizador.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtUtilizador.Location = New System.Drawing.Point(58, 390)
        Me.TxtUtilizador.MaxLength = 30
        Me.TxtUtilizador.Name = "TxtUtilizador"
        Me.TxtUtilizador.Size = New System.Drawing.Size(204, 18)
        Me.TxtUtilizador.TabIndex = 20
        '
        'LblErroLoginNome
        '
        Me.LblErroLoginNome.BackColor = System.Drawing.Color.White
        Me.LblErroLoginNome.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblErroLoginNome.Location = New System.Drawing.Point(46, 417)
        Me.LblErroLoginNome.Name = "LblErroLoginNome"
        Me.LblErroLoginNome.Size = New System.Drawing.Size(258, 14)
        Me.LblErroLoginNome.TabIndex = 28
        Me.LblErroLoginNome.Text = "Indique o utilizador"
        Me.LblErroLoginNome.Visible = False
        '
        'PnlDireitoPrincipal
        '
        Me.PnlDireitoPrincipal.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.PnlDireitoPrincipal.Controls.Add(Me.BtnLigacao)
        Me.PnlDireitoPrincipal.Controls.Add(Me.LblIntroduzaLiga2)
        Me.PnlDireitoPrincipal.Controls.Add(Me.LblIntroduzaLiga1)
        Me.PnlDireitoPrincipal.Controls.Add(Me.LblIndicacao2)
        Me.PnlDireitoPrincipal.Controls.Add(Me.LblIndicacao1)
        Me.PnlDireitoPrincipal.Controls.Add(Me.LblIP)
        Me.PnlDireitoPrincipal.Controls.Add(Me.TxtIPLigacao)
        Me.PnlDireitoPrincipal.Controls.Add(Me.DGVUtilizadores)
        Me.PnlDireitoPrincipal.Controls.Add(Me.PBFechar)
        Me.PnlDireitoPrincipal.Controls.Add(Me.LblVoltar)
        Me.PnlDireitoPrincipal.Controls.Add(Me.PBVoltar)
        Me.PnlDireitoPrincipal.Controls.Add(Me.LblDesignSelecao)
        Me.PnlDireitoPrincipal.Controls.Add(Me.LblDesignRegistados)
        Me.PnlDireitoPrincipal.Controls.Add(Me.PBDE)
        Me.PnlDireitoPrincipal.Controls.Add(Me.PBPT)
        Me.PnlDireitoPrincipal.Controls.Add(Me.PBEN)
        Me.PnlDireitoPrincipal.Controls.Add(Me.PBES)
        Me.PnlDireitoPrincipal.Controls.Add(Me.PBFR)
        Me.PnlDireitoPrincipal.Controls.Add(Me.LblWelcome)
        Me.PnlDireitoPrincipal.Controls.Add(Me.BtnLogin)
        Me.PnlDireitoPrincipal.Controls.Add(Me.PBLogin)
        Me.PnlDireitoPrincipal.Controls.Add(Me.LblRecuperarPass)
        Me.PnlDireitoPrincipal.Controls.Add(Me.TxtUtilizador)
        Me.PnlDireitoPrincipal.Controls.Add(Me.TxtPassword)
        Me.PnlDireitoPrincipal.Controls.Add(Me.LblPassword)
        Me.PnlDireitoPrincipal.Controls.Add(Me.LblErroLoginNome)
        Me.PnlDireitoPrincipal.Controls.Add(Me.PBListUtilizadores)
        Me.PnlDireitoPrincipal.Controls.Add(Me.LblUtilizador)
        Me.PnlDireitoPrincipal.Controls.Add(Me.Lblinfo2)
        Me.PnlDireitoPrincipal.Controls.Add(Me.LblInfo1)
        Me.PnlDireitoPrincipal.Controls.Add(Me.LblWelcome2)
        Me.PnlDireitoPrincipal.Controls.Add(Me.PBErrologin)
        Me.PnlDireitoPrincipal.Controls.Add(Me.PBRoundBottom)
        Me.PnlDireitoPrincipal.Controls.Add(Me.ShapeContainer1)
        Me.PnlDireitoPrincipal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlDireitoPrincipal.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PnlDireitoPrincipal.Location = New System.Drawing.Point(553, 0)
        Me.PnlDireitoPrincipal.Name = "PnlDireitoPrincipal"
        Me.PnlDireitoPrincipal.Size = New System.Drawing.Size(813, 768)
        Me.PnlDireitoPrincipal.TabIndex = 2
        '
        'BtnLigacao
        '
        Me.BtnLigacao.BackColor = System.Drawing.Color.White
        Me.BtnLigacao.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnLigacao.FlatAppearance.BorderSize = 0
        Me.BtnLigacao.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.BtnLigacao.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.BtnLigacao.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLigacao.Font = New System.Drawing.Font("Segoe UI Emoji", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLigacao.ForeColor = System.Drawing.Color.Black
        Me.BtnLigacao.Location = New System.Drawing.Point(47, 519)
        Me.BtnLigacao.Name = "BtnLigacao"
        Me.BtnLigacao.Size = New System.Drawing.Size(267, 27)
        Me.BtnLigacao.TabIndex = 21
        Me.BtnLigacao.Text = "CONECTAR"
        Me.BtnLigacao.UseVisualStyleBackColor = False
        Me.BtnLigacao.Visible = False
        '
        'LblIntroduzaLiga2
        '
        Me.LblIntroduzaLiga2.BackColor = System.Drawing.Color.White
        Me.LblIntroduzaLiga2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIntroduzaLiga2.Location = New System.Drawing.Point(54, 311)
        Me.LblIntroduzaLiga2.Name = "LblIntroduzaLiga2"
        Me.LblIntroduzaLiga2.Size = New System.Drawing.Size(256, 20)
        Me.LblIntroduzaLiga2.TabIndex = 172
        Me.LblIntroduzaLiga2.Text = "realizar a ligação"
        Me.LblIntroduzaLiga2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblIntroduzaLiga2.Visible = False
        '
        'LblIntroduzaLiga1
        '
        Me.LblIntroduzaLiga1.BackColor = System.Drawing.Color.White
        Me.LblIntroduzaLiga1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIntroduzaLiga1.Location = New System.Drawing.Point(54, 289)
        Me.LblIntroduzaLiga1.Name = "LblIntroduzaLiga1"
        Me.LblIntroduzaLiga1.Size = New System.Drawing.Size(256, 20)
        Me.LblIntroduzaLiga1.TabIndex = 168
        Me.LblIntroduzaLiga1.Text = "Introduza um IP válido para"
        Me.LblIntroduzaLiga1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblIntroduzaLiga1.Visible = False
        '
        'LblIndicacao2
        '
        Me.LblIndicacao2.BackColor = System.Drawing.Color.White
        Me.LblIndicacao2.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIndicacao2.Location = New System.Drawing.Point(51, 241)
        Me.LblIndicacao2.Name = "LblIndicacao2"
        Me.LblIndicacao2.Size = New System.Drawing.Size(256, 29)
        Me.LblIndicacao2.TabIndex = 171
        Me.LblIndicacao2.Text = "à base de dados"
        Me.LblIndicacao2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblIndicacao2.Visible = False
        '
        'LblIndicacao1
        '
        Me.LblIndicacao1.BackColor = System.Drawing.Color.White
        Me.LblIndicacao1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIndicacao1.Location = New System.Drawing.Point(50, 215)
        Me.LblIndicacao1.Name = "LblIndicacao1"
        Me.LblIndicacao1.Size = New System.Drawing.Size(256, 29)
        Me.LblIndicacao1.TabIndex = 10
        Me.LblIndicacao1.Text = "Não foi encontrada ligação"
        Me.LblIndicacao1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblIndicacao1.Visible = False
        '
        'LblIP
        '
        Me.LblIP.BackColor = System.Drawing.Color.White
        Me.LblIP.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblIP.Location = New System.Drawing.Point(45, 383)
        Me.LblIP.Name = "LblIP"
        Me.LblIP.Size = New System.Drawing.Size(151, 22)
        Me.LblIP.TabIndex = 15
        Me.LblIP.Text = "IP"
        Me.LblIP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblIP.Visible = False
        '
        'TxtIPLigacao
        '
        Me.TxtIPLigacao.BackColor = System.Drawing.Color.White
        Me.TxtIPLigacao.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtIPLigacao.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIPLigacao.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtIPLigacao.Location = New System.Drawing.Point(46, 419)
        Me.TxtIPLigacao.MaxLength = 50
        Me.TxtIPLigacao.Name = "TxtIPLigacao"
        Me.TxtIPLigacao.Size = New System.Drawing.Size(268, 15)
        Me.TxtIPLigacao.TabIndex = 102
        Me.TxtIPLigacao.Visible = False
        '
        'DGVUtilizadores
        '
        Me.DGVUtilizadores.AllowUserToAddRows = False
        Me.DGVUtilizadores.AllowUserToResizeColumns = False
        Me.DGVUtilizadores.AllowUserToResizeRows = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGVUtilizadores.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DGVUtilizadores.BackgroundColor = System.Drawing.Color.White
        Me.DGVUtilizadores.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVUtilizadores.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVUtilizadores.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGVUtilizadores.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVUtilizadores.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Imagem, Me.Column1, Me.CodOP})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVUtilizadores.DefaultCellStyle = DataGridViewCellStyle5
        Me.DGVUtilizadores.GridColor = System.Drawing.Color.White
        Me.DGVUtilizadores.Location = New System.Drawing.Point(43, 273)
        Me.DGVUtilizadores.Name = "DGVUtilizadores"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVUtilizadores.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DGVUtilizadores.RowHeadersVisible = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.DGVUtilizadores.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DGVUtilizadores.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVUtilizadores.Size = New System.Drawing.Size(258, 234)
        Me.DGVUtilizadores.TabIndex = 166
        Me.DGVUtilizadores.Visible = False
        '
        'Imagem
        '
        Me.Imagem.DataPropertyName = "Imagem"
        Me.Imagem.FillWeight = 200.0!
        Me.Imagem.HeaderText = "Imagem"
        Me.Imagem.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.Imagem.Name = "Imagem"
        Me.Imagem.Width = 60
        '
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 20
        '
        'CodOP
        '
        Me.CodOP.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CodOP.DataPropertyName = "CodOP"
        Me.CodOP.FillWeight = 14.59854!
        Me.CodOP.HeaderText = "CodOP"
        Me.CodOP.Name = "CodOP"
        '
        'PBFechar
        '
        Me.PBFechar.BackColor = System.Drawing.Color.White
        Me.PBFechar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBFechar.Image = My.Resources.Resources.voltar_1_16x16
        Me.PBFechar.Location = New System.Drawing.Point(48, 521)
        Me.PBFechar.Name = "PBFechar"
        Me.PBFechar.Size = New System.Drawing.Size(26, 26)
        Me.PBFechar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBFechar.TabIndex = 27
        Me.PBFechar.TabStop = False
        Me.PBFechar.Visible = False
        '
        'LblVoltar
        '
        Me.LblVoltar.BackColor = System.Drawing.Color.White
        Me.LblVoltar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblVoltar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVoltar.ForeColor = System.Drawing.Color.Black
        Me.LblVoltar.Location = New System.Drawing.Point(70, 524)
        Me.LblVoltar.Name = "LblVoltar"
        Me.LblVoltar.Size = New System.Drawing.Size(75, 19)
        Me.LblVoltar.TabIndex = 168
        Me.LblVoltar.Text = "VOLTAR"
        Me.LblVoltar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblVoltar.Visible = False
        '
        'PBVoltar
        '
        Me.PBVoltar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBVoltar.Image = CType(resources.GetObject("PBVoltar.Image"), System.Drawing.Image)
        Me.PBVoltar.Location = New System.Drawing.Point(42, 513)
        Me.PBVoltar.Name = "PBVoltar"
        Me.PBVoltar.Size = New System.Drawing.Size(110, 42)
        Me.PBVoltar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBVoltar.TabIndex = 21
        Me.PBVoltar.TabStop = False
        Me.PBVoltar.Visible = False
        '
        'LblDesignSelecao
        '
        Me.LblDesignSelecao.BackColor = System.Drawing.Color.White
        Me.LblDesignSelecao.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDesignSelecao.Location = New System.Drawing.Point(42, 236)
        Me.LblDesignSelecao.Name = "LblDesignSelecao"
        Me.LblDesignSelecao.Size = New System.Drawing.Size(256, 20)
        Me.LblDesignSelecao.TabIndex = 167
        Me.LblDesignSelecao.Text = "Selecione o Utilizador pretendido"
        Me.LblDesignSelecao.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblDesignSelecao.Visible = False
        '
        'LblDesignRegistados
        '
        Me.LblDesignRegistados.BackColor = System.Drawing.Color.White
        Me.LblDesignRegistados.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDesignRegistados.Location = New System.Drawing.Point(42, 210)
        Me.LblDesignRegistados.Name = "LblDesignRegistados"
        Me.LblDesignRegistados.Size = New System.Drawing.Size(256, 29)
        Me.LblDesignRegistados.TabIndex = 9
        Me.LblDesignRegistados.Text = "Utilizadores Registados"
        Me.LblDesignRegistados.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblDesignRegistados.Visible = False
        '
        'PBDE
        '
        Me.PBDE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDE.Image = CType(resources.GetObject("PBDE.Image"), System.Drawing.Image)
        Me.PBDE.Location = New System.Drawing.Point(245, 558)
        Me.PBDE.Name = "PBDE"
        Me.PBDE.Size = New System.Drawing.Size(32, 23)
        Me.PBDE.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDE.TabIndex = 36
        Me.PBDE.TabStop = False
        Me.PBDE.Visible = False
        '
        'PBPT
        '
        Me.PBPT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBPT.Image = CType(resources.GetObject("PBPT.Image"), System.Drawing.Image)
        Me.PBPT.Location = New System.Drawing.Point(93, 558)
        Me.PBPT.Name = "PBPT"
        Me.PBPT.Size = New System.Drawing.Size(32, 23)
        Me.PBPT.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBPT.TabIndex = 32
        Me.PBPT.TabStop = False
        Me.PBPT.Visible = False
        '
        'PBEN
        '
        Me.PBEN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBEN.Image = CType(resources.GetObject("PBEN.Image"), System.Drawing.Image)
        Me.PBEN.Location = New System.Drawing.Point(207, 558)
        Me.PBEN.Name = "PBEN"
        Me.PBEN.Size = New System.Drawing.Size(32, 23)
        Me.PBEN.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBEN.TabIndex = 35
        Me.PBEN.TabStop = False
        Me.PBEN.Visible = False
        '
        'PBES
        '
        Me.PBES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBES.Image = CType(resources.GetObject("PBES.Image"), System.Drawing.Image)
        Me.PBES.Location = New System.Drawing.Point(131, 558)
        Me.PBES.Name = "PBES"
        Me.PBES.Size = New System.Drawing.Size(32, 23)
        Me.PBES.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBES.TabIndex = 33
        Me.PBES.TabStop = False
        Me.PBES.Visible = False
        '
        'PBFR
        '
        Me.PBFR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBFR.Image = CType(resources.GetObject("PBFR.Image"), System.Drawing.Image)
        Me.PBFR.Location = New System.Drawing.Point(169, 558)
        Me.PBFR.Name = "PBFR"
        Me.PBFR.Size = New System.Drawing.Size(32, 23)
        Me.PBFR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBFR.TabIndex = 34
        Me.PBFR.TabStop = False
        Me.PBFR.Visible = False
        '
        'PBLogin
        '
        Me.PBLogin.Image = CType(resources.GetObject("PBLogin.Image"), System.Drawing.Image)
        Me.PBLogin.Location = New System.Drawing.Point(42, 513)
        Me.PBLogin.Name = "PBLogin"
        Me.PBLogin.Size = New System.Drawing.Size(276, 42)
        Me.PBLogin.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBLogin.TabIndex = 20
        Me.PBLogin.TabStop = False
        '
        'PBListUtilizadores
        '
        Me.PBListUtilizadores.BackColor = System.Drawing.Color.White
        Me.PBListUtilizadores.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBListUtilizadores.Image = My.Resources.Resources.users_select_16x16
        Me.PBListUtilizadores.Location = New System.Drawing.Point(304, 383)
        Me.PBListUtilizadores.Name = "PBListUtilizadores"
        Me.PBListUtilizadores.Size = New System.Drawing.Size(33, 31)
        Me.PBListUtilizadores.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBListUtilizadores.TabIndex = 17
        Me.PBListUtilizadores.TabStop = False
        '
        'PBErrologin
        '
        Me.PBErrologin.BackColor = System.Drawing.Color.White
        Me.PBErrologin.Image = CType(resources.GetObject("PBErrologin.Image"), System.Drawing.Image)
        Me.PBErrologin.Location = New System.Drawing.Point(267, 386)
        Me.PBErrologin.Name = "PBErrologin"
        Me.PBErrologin.Size = New System.Drawing.Size(28, 25)
        Me.PBErrologin.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBErrologin.TabIndex = 29
        Me.PBErrologin.TabStop = False
        Me.PBErrologin.Visible = False
        '
        'PBRoundBottom
        '
        Me.PBRoundBottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.PBRoundBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PBRoundBottom.Location = New System.Drawing.Point(0, 763)
        Me.PBRoundBottom.Name = "PBRoundBottom"
        Me.PBRoundBottom.Size = New System.Drawing.Size(813, 5)
        Me.PBRoundBottom.TabIndex = 24
        Me.PBRoundBottom.TabStop = False
        Me.PBRoundBottom.Visible = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSLigaIP, Me.RSIPLigacao, Me.RSLigacao, Me.RSCancelarVer, Me.RSUserRegist, Me.RSEntrar, Me.RSUtilizador_2, Me.RSUtilizador, Me.RSPassword, Me.RSBorderForm})
        Me.ShapeContainer1.Size = New System.Drawing.Size(813, 768)
        Me.ShapeContainer1.TabIndex = 16
        Me.ShapeContainer1.TabStop = False
        '
        'RSLigaIP
        '
        Me.RSLigaIP.BackColor = System.Drawing.Color.White
        Me.RSLigaIP.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSLigaIP.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSLigaIP.CornerRadius = 5
        Me.RSLigaIP.Location = New System.Drawing.Point(39, 515)
        Me.RSLigaIP.Name = "RSLigaIP"
        Me.RSLigaIP.Size = New System.Drawing.Size(281, 33)
        Me.RSLigaIP.Visible = False
        '
        'RSIPLigacao
        '
        Me.RSIPLigacao.BackColor = System.Drawing.Color.White
        Me.RSIPLigacao.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSIPLigacao.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSIPLigacao.CornerRadius = 5
        Me.RSIPLigacao.Location = New System.Drawing.Point(39, 410)
        Me.RSIPLigacao.Name = "RSIPLigacao"
        Me.RSIPLigacao.Size = New System.Drawing.Size(281, 31)
        Me.RSIPLigacao.Visible = False
        '
        'RSLigacao
        '
        Me.RSLigacao.BackColor = System.Drawing.Color.White
        Me.RSLigacao.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSLigacao.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSLigacao.CornerRadius = 3
        Me.RSLigacao.Location = New System.Drawing.Point(0, 185)
        Me.RSLigacao.Name = "RSLigacao"
        Me.RSLigacao.Size = New System.Drawing.Size(353, 400)
        Me.RSLigacao.Visible = False
        '
        'RSCancelarVer
        '
        Me.RSCancelarVer.BorderColor = System.Drawing.Color.White
        Me.RSCancelarVer.CornerRadius = 3
        Me.RSCancelarVer.Location = New System.Drawing.Point(42, 514)
        Me.RSCancelarVer.Name = "RSCancelarVer"
        Me.RSCancelarVer.Size = New System.Drawing.Size(108, 39)
        Me.RSCancelarVer.Visible = False
        '
        'RSUserRegist
        '
        Me.RSUserRegist.BackColor = System.Drawing.Color.White
        Me.RSUserRegist.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSUserRegist.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSUserRegist.CornerRadius = 3
        Me.RSUserRegist.Location = New System.Drawing.Point(0, 185)
        Me.RSUserRegist.Name = "RSUserRegist"
        Me.RSUserRegist.Size = New System.Drawing.Size(353, 399)
        Me.RSUserRegist.Visible = False
        '
        'RSEntrar
        '
        Me.RSEntrar.BorderColor = System.Drawing.Color.DimGray
        Me.RSEntrar.CornerRadius = 3
        Me.RSEntrar.Location = New System.Drawing.Point(42, 514)
        Me.RSEntrar.Name = "RSEntrar"
        Me.RSEntrar.Size = New System.Drawing.Size(275, 37)
        Me.RSEntrar.Visible = False
        '
        'RSUtilizador_2
        '
        Me.RSUtilizador_2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RSUtilizador_2.CornerRadius = 3
        Me.RSUtilizador_2.Location = New System.Drawing.Point(46, 383)
        Me.RSUtilizador_2.Name = "RSUtilizador_2"
        Me.RSUtilizador_2.Size = New System.Drawing.Size(254, 32)
        Me.RSUtilizador_2.Visible = False
        '
        'RSUtilizador
        '
        Me.RSUtilizador.BackColor = System.Drawing.Color.White
        Me.RSUtilizador.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSUtilizador.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSUtilizador.CornerRadius = 3
        Me.RSUtilizador.Enabled = False
        Me.RSUtilizador.Location = New System.Drawing.Point(47, 383)
        Me.RSUtilizador.Name = "RSUtilizador"
        Me.RSUtilizador.Size = New System.Drawing.Size(254, 32)
        '
        'RSPassword
        '
        Me.RSPassword.BackColor = System.Drawing.Color.White
        Me.RSPassword.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSPassword.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSPassword.CornerRadius = 3
        Me.RSPassword.Enabled = False
        Me.RSPassword.Location = New System.Drawing.Point(46, 451)
        Me.RSPassword.Name = "RSPassword"
        Me.RSPassword.Size = New System.Drawing.Size(256, 32)
        '
        'RSBorderForm
        '
        Me.RSBorderForm.BackColor = System.Drawing.Color.White
        Me.RSBorderForm.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSBorderForm.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSBorderForm.CornerRadius = 3
        Me.RSBorderForm.Location = New System.Drawing.Point(0, 185)
        Me.RSBorderForm.Name = "RSBorderForm"
        Me.RSBorderForm.Size = New System.Drawing.Size(353, 399)
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'FrmLoginV2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1366, 768)
        Me.Controls.Add(Me.PnlDireitoPrincipal)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmLoginV2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CYRELIN"
        Me.Panel1.ResumeLayout(False)
        Me.PnlEsquerdoLogo.ResumeLayout(False)
        CType(Me.PBEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBValidar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.PBFoto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlDireitoPrincipal.ResumeLayout(False)
        Me.PnlDireitoPrincipal.PerformLayout()
        CType(Me.DGVUtilizadores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBFechar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBVoltar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBDE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBPT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBES, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBFR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBLogin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBListUtilizadores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBErrologin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRoundBottom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents LblWelcome As Label
    Friend WithEvents LblWelcome2 As Label
    Friend WithEvents LblInfo1 As Label
    Friend WithEvents Lblinfo2 As Label
    Friend WithEvents LblUtilizador As Label
    Friend WithEvents LblPassword As Label
    Friend WithEvents TxtPassword As TextBox
    Friend WithEvents LblRecuperarPass As Label
    Friend WithEvents PBListUtilizadores As PictureBox
    Friend WithEvents BtnLogin As Button
    Friend WithEvents TxtUtilizador As TextBox
    Friend WithEvents PBRoundBottom As PictureBox
    Friend WithEvents LblErroLoginNome As Label
    Friend WithEvents PBErrologin As PictureBox
    Friend WithEvents PnlDireitoPrincipal As Panel
    Friend WithEvents ShapeContainer1 As PowerPacks.ShapeContainer
    Friend WithEvents PnlEsquerdoLogo As Panel
    Friend WithEvents PBLogo As PictureBox
    Friend WithEvents LblVersao As Label
    Friend WithEvents ShapeContainer2 As PowerPacks.ShapeContainer
    Friend WithEvents RSLogo As PowerPacks.RectangleShape
    Friend WithEvents RSUtilizador_2 As PowerPacks.RectangleShape
    Friend WithEvents RSUtilizador As PowerPacks.RectangleShape
    Friend WithEvents RSPassword As PowerPacks.RectangleShape
    Friend WithEvents PBLogin As PictureBox
    Friend WithEvents RSEntrar As PowerPacks.RectangleShape
    Friend WithEvents PBDE As PictureBox
    Friend WithEvents PBPT As PictureBox
    Friend WithEvents PBEN As PictureBox
    Friend WithEvents PBES As PictureBox
    Friend WithEvents PBFR As PictureBox
    Friend WithEvents PBFechar As PictureBox
    Friend WithEvents RSBorderForm As PowerPacks.RectangleShape
    Friend WithEvents LblDesignSelecao As Label
    Friend WithEvents LblDesignRegistados As Label
    Friend WithEvents DGVUtilizadores As DataGridView
    Friend WithEvents PBVoltar As PictureBox
    Friend WithEvents LblVoltar As Label
    Friend WithEvents Imagem As DataGridViewImageColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents CodOP As DataGridViewTextBoxColumn
    Friend WithEvents RSUserRegist As PowerPacks.RectangleShape
    Friend WithEvents RSRecuperarPass As PowerPacks.RectangleShape
    Friend WithEvents LblRecPassDesign As Label
    Friend WithEvents LblRecuperarPassword As Label
    Friend WithEvents BtnValidar As Button
    Friend WithEvents PBValidar As PictureBox
    Friend WithEvents LblEmail As Label
    Friend WithEvents RSEmail As PowerPacks.RectangleShape
    Friend WithEvents TxtEmail As TextBox
    Friend WithEvents LblTextoRec As Label
    Friend WithEvents LblTextoRec2 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PBCancelar As PictureBox
    Friend WithEvents LblCancelar As Label
    Friend WithEvents RSCancelarVer As PowerPacks.RectangleShape
    Friend WithEvents PBFoto As PictureBox
    Friend WithEvents TxtIPLigacao As TextBox
    Friend WithEvents RSIPLigacao As PowerPacks.RectangleShape
    Friend WithEvents RSLigacao As PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer3 As PowerPacks.ShapeContainer
    Friend WithEvents LblIP As Label
    Friend WithEvents LblIntroduzaLiga2 As Label
    Friend WithEvents LblIntroduzaLiga1 As Label
    Friend WithEvents LblIndicacao2 As Label
    Friend WithEvents LblIndicacao1 As Label
    Friend WithEvents BtnLigacao As Button
    Friend WithEvents RSLigaIP As PowerPacks.RectangleShape
    Friend WithEvents Timer1 As Timer
    Friend WithEvents TTInfo As ToolTip
    Friend WithEvents PBEmpresa As PictureBox
End Class
