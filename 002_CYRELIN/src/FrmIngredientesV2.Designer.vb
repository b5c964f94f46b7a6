<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmIngredientesV2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmIngredientesV2))
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PnlSuperior = New System.Windows.Forms.Panel()
        Me.LblNome = New System.Windows.Forms.Label()
        Me.PnlSuperiorBlack = New System.Windows.Forms.Panel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.LblReceber = New System.Windows.Forms.Label()
        Me.LblEnviar = New System.Windows.Forms.Label()
        Me.PBReceber = New System.Windows.Forms.PictureBox()
        Me.PBEnviar = New System.Windows.Forms.PictureBox()
        Me.LblCancelar = New System.Windows.Forms.Label()
        Me.PBCancelar = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSEnviarVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSReceberVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCancelarVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PnlEsqPrincipal = New System.Windows.Forms.Panel()
        Me.PnlEsquerdo = New System.Windows.Forms.Panel()
        Me.DGVOperadores = New System.Windows.Forms.DataGridView()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.LblContador = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LBLCDescricao = New System.Windows.Forms.Label()
        Me.LblCCodigo = New System.Windows.Forms.Label()
        Me.PBDelete = New System.Windows.Forms.PictureBox()
        Me.PBApagarPesquisa = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TxtProcurarOperadores = New System.Windows.Forms.TextBox()
        Me.LblIndicacao = New System.Windows.Forms.Label()
        Me.LblTexto = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.tretret = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodEmpresa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Numero = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CasasDecimais = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Enviar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PnlSuperiorFamilia = New System.Windows.Forms.Panel()
        Me.PBCancela = New System.Windows.Forms.PictureBox()
        Me.LblCancela = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.LblGravar = New System.Windows.Forms.Label()
        Me.PBGrava = New System.Windows.Forms.PictureBox()
        Me.LblIngredientesEsq = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSCancelar = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSGravar = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PBAllEmpresas = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.LblIndicaCampos = New System.Windows.Forms.Label()
        Me.LblIndica2 = New System.Windows.Forms.Label()
        Me.PnlSuperior.SuspendLayout()
        Me.PnlSuperiorBlack.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBReceber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEnviar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEsqPrincipal.SuspendLayout()
        Me.PnlEsquerdo.SuspendLayout()
        CType(Me.DGVOperadores, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PBDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBApagarPesquisa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlSuperiorFamilia.SuspendLayout()
        CType(Me.PBCancela, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGrava, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBAllEmpresas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PnlSuperior
        '
        Me.PnlSuperior.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.PnlSuperior.Controls.Add(Me.LblNome)
        Me.PnlSuperior.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperior.Location = New System.Drawing.Point(0, 0)
        Me.PnlSuperior.Name = "PnlSuperior"
        Me.PnlSuperior.Size = New System.Drawing.Size(1200, 41)
        Me.PnlSuperior.TabIndex = 97
        '
        'LblNome
        '
        Me.LblNome.BackColor = System.Drawing.Color.Transparent
        Me.LblNome.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNome.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LblNome.Location = New System.Drawing.Point(12, 9)
        Me.LblNome.Name = "LblNome"
        Me.LblNome.Size = New System.Drawing.Size(218, 22)
        Me.LblNome.TabIndex = 91
        Me.LblNome.Text = "INGREDIENTES"
        Me.LblNome.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PnlSuperiorBlack
        '
        Me.PnlSuperiorBlack.BackColor = System.Drawing.Color.White
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox4)
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox9)
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox8)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblReceber)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblEnviar)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBReceber)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBEnviar)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblCancelar)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBCancelar)
        Me.PnlSuperiorBlack.Controls.Add(Me.ShapeContainer5)
        Me.PnlSuperiorBlack.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlSuperiorBlack.Location = New System.Drawing.Point(0, 542)
        Me.PnlSuperiorBlack.Name = "PnlSuperiorBlack"
        Me.PnlSuperiorBlack.Size = New System.Drawing.Size(1200, 58)
        Me.PnlSuperiorBlack.TabIndex = 171
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.ErrorImage = Nothing
        Me.PictureBox4.Image = My.Resources.Resources.voltar_1_16x16
        Me.PictureBox4.Location = New System.Drawing.Point(41, 18)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox4.TabIndex = 97
        Me.PictureBox4.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox9.BackColor = System.Drawing.Color.White
        Me.PictureBox9.ErrorImage = Nothing
        Me.PictureBox9.Image = My.Resources.Resources.enviar_16x16
        Me.PictureBox9.Location = New System.Drawing.Point(1091, 18)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox9.TabIndex = 171
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox8.BackColor = System.Drawing.Color.White
        Me.PictureBox8.ErrorImage = Nothing
        Me.PictureBox8.Image = My.Resources.Resources.receber_16x16
        Me.PictureBox8.Location = New System.Drawing.Point(950, 18)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox8.TabIndex = 170
        Me.PictureBox8.TabStop = False
        '
        'LblReceber
        '
        Me.LblReceber.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblReceber.BackColor = System.Drawing.Color.White
        Me.LblReceber.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblReceber.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblReceber.ForeColor = System.Drawing.Color.Black
        Me.LblReceber.Location = New System.Drawing.Point(966, 18)
        Me.LblReceber.Name = "LblReceber"
        Me.LblReceber.Size = New System.Drawing.Size(79, 19)
        Me.LblReceber.TabIndex = 169
        Me.LblReceber.Text = "RECEBER"
        Me.LblReceber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEnviar
        '
        Me.LblEnviar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblEnviar.BackColor = System.Drawing.Color.White
        Me.LblEnviar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblEnviar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEnviar.ForeColor = System.Drawing.Color.Black
        Me.LblEnviar.Location = New System.Drawing.Point(1107, 18)
        Me.LblEnviar.Name = "LblEnviar"
        Me.LblEnviar.Size = New System.Drawing.Size(71, 19)
        Me.LblEnviar.TabIndex = 168
        Me.LblEnviar.Text = "ENVIAR"
        Me.LblEnviar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PBReceber
        '
        Me.PBReceber.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBReceber.BackColor = System.Drawing.Color.White
        Me.PBReceber.BackgroundImage = CType(resources.GetObject("PBReceber.BackgroundImage"), System.Drawing.Image)
        Me.PBReceber.Location = New System.Drawing.Point(935, 6)
        Me.PBReceber.Name = "PBReceber"
        Me.PBReceber.Size = New System.Drawing.Size(118, 44)
        Me.PBReceber.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBReceber.TabIndex = 167
        Me.PBReceber.TabStop = False
        '
        'PBEnviar
        '
        Me.PBEnviar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBEnviar.BackColor = System.Drawing.Color.White
        Me.PBEnviar.BackgroundImage = CType(resources.GetObject("PBEnviar.BackgroundImage"), System.Drawing.Image)
        Me.PBEnviar.Location = New System.Drawing.Point(1070, 6)
        Me.PBEnviar.Name = "PBEnviar"
        Me.PBEnviar.Size = New System.Drawing.Size(118, 44)
        Me.PBEnviar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEnviar.TabIndex = 166
        Me.PBEnviar.TabStop = False
        '
        'LblCancelar
        '
        Me.LblCancelar.BackColor = System.Drawing.Color.White
        Me.LblCancelar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblCancelar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCancelar.ForeColor = System.Drawing.Color.Black
        Me.LblCancelar.Location = New System.Drawing.Point(57, 17)
        Me.LblCancelar.Name = "LblCancelar"
        Me.LblCancelar.Size = New System.Drawing.Size(75, 19)
        Me.LblCancelar.TabIndex = 165
        Me.LblCancelar.Text = "VOLTAR"
        Me.LblCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PBCancelar
        '
        Me.PBCancelar.BackColor = System.Drawing.Color.White
        Me.PBCancelar.BackgroundImage = CType(resources.GetObject("PBCancelar.BackgroundImage"), System.Drawing.Image)
        Me.PBCancelar.Location = New System.Drawing.Point(22, 5)
        Me.PBCancelar.Name = "PBCancelar"
        Me.PBCancelar.Size = New System.Drawing.Size(118, 44)
        Me.PBCancelar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBCancelar.TabIndex = 96
        Me.PBCancelar.TabStop = False
        '
        'ShapeContainer5
        '
        Me.ShapeContainer5.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer5.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSEnviarVer, Me.RSReceberVer, Me.RSCancelarVer})
        Me.ShapeContainer5.Size = New System.Drawing.Size(1200, 58)
        Me.ShapeContainer5.TabIndex = 172
        Me.ShapeContainer5.TabStop = False
        '
        'RSEnviarVer
        '
        Me.RSEnviarVer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSEnviarVer.BorderColor = System.Drawing.Color.White
        Me.RSEnviarVer.CornerRadius = 3
        Me.RSEnviarVer.Location = New System.Drawing.Point(1076, 12)
        Me.RSEnviarVer.Name = "RSEnviarVer"
        Me.RSEnviarVer.Size = New System.Drawing.Size(109, 31)
        Me.RSEnviarVer.Visible = False
        '
        'RSReceberVer
        '
        Me.RSReceberVer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSReceberVer.BorderColor = System.Drawing.Color.White
        Me.RSReceberVer.CornerRadius = 3
        Me.RSReceberVer.Location = New System.Drawing.Point(941, 12)
        Me.RSReceberVer.Name = "RSReceberVer"
        Me.RSReceberVer.Size = New System.Drawing.Size(109, 31)
        Me.RSReceberVer.Visible = False
        '
        'RSCancelarVer
        '
        Me.RSCancelarVer.BorderColor = System.Drawing.Color.White
        Me.RSCancelarVer.CornerRadius = 3
        Me.RSCancelarVer.Location = New System.Drawing.Point(29, 9)
        Me.RSCancelarVer.Name = "RSCancelarVer"
        Me.RSCancelarVer.Size = New System.Drawing.Size(104, 31)
        Me.RSCancelarVer.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(0, 41)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(22, 501)
        Me.Panel3.TabIndex = 172
        '
        'PnlEsqPrincipal
        '
        Me.PnlEsqPrincipal.BackColor = System.Drawing.Color.White
        Me.PnlEsqPrincipal.Controls.Add(Me.PnlEsquerdo)
        Me.PnlEsqPrincipal.Dock = System.Windows.Forms.DockStyle.Left
        Me.PnlEsqPrincipal.Location = New System.Drawing.Point(22, 41)
        Me.PnlEsqPrincipal.Name = "PnlEsqPrincipal"
        Me.PnlEsqPrincipal.Size = New System.Drawing.Size(454, 501)
        Me.PnlEsqPrincipal.TabIndex = 173
        '
        'PnlEsquerdo
        '
        Me.PnlEsquerdo.Controls.Add(Me.DGVOperadores)
        Me.PnlEsquerdo.Controls.Add(Me.Panel9)
        Me.PnlEsquerdo.Controls.Add(Me.Panel11)
        Me.PnlEsquerdo.Controls.Add(Me.Panel6)
        Me.PnlEsquerdo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlEsquerdo.Location = New System.Drawing.Point(0, 0)
        Me.PnlEsquerdo.Name = "PnlEsquerdo"
        Me.PnlEsquerdo.Size = New System.Drawing.Size(454, 501)
        Me.PnlEsquerdo.TabIndex = 159
        '
        'DGVOperadores
        '
        Me.DGVOperadores.AllowUserToAddRows = False
        Me.DGVOperadores.AllowUserToResizeColumns = False
        Me.DGVOperadores.AllowUserToResizeRows = False
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.DGVOperadores.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.DGVOperadores.BackgroundColor = System.Drawing.Color.White
        Me.DGVOperadores.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVOperadores.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVOperadores.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.DGVOperadores.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVOperadores.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tretret, Me.CodEmpresa, Me.Numero, Me.Nome, Me.CasasDecimais, Me.Enviar, Me.Column1, Me.Column2})
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVOperadores.DefaultCellStyle = DataGridViewCellStyle10
        Me.DGVOperadores.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVOperadores.GridColor = System.Drawing.Color.White
        Me.DGVOperadores.Location = New System.Drawing.Point(22, 87)
        Me.DGVOperadores.Name = "DGVOperadores"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVOperadores.RowHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.DGVOperadores.RowHeadersVisible = False
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle12.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.DGVOperadores.RowsDefaultCellStyle = DataGridViewCellStyle12
        Me.DGVOperadores.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVOperadores.Size = New System.Drawing.Size(432, 390)
        Me.DGVOperadores.TabIndex = 167
        '
        'Panel9
        '
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel9.Location = New System.Drawing.Point(0, 87)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(22, 390)
        Me.Panel9.TabIndex = 165
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel11.Controls.Add(Me.LblContador)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel11.Location = New System.Drawing.Point(0, 477)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(454, 24)
        Me.Panel11.TabIndex = 162
        '
        'LblContador
        '
        Me.LblContador.AutoSize = True
        Me.LblContador.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblContador.Location = New System.Drawing.Point(3, 3)
        Me.LblContador.Name = "LblContador"
        Me.LblContador.Size = New System.Drawing.Size(0, 13)
        Me.LblContador.TabIndex = 1
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Controls.Add(Me.Panel1)
        Me.Panel6.Controls.Add(Me.PBApagarPesquisa)
        Me.Panel6.Controls.Add(Me.PictureBox2)
        Me.Panel6.Controls.Add(Me.TxtProcurarOperadores)
        Me.Panel6.Controls.Add(Me.LblIndicacao)
        Me.Panel6.Controls.Add(Me.LblTexto)
        Me.Panel6.Controls.Add(Me.ShapeContainer2)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(454, 87)
        Me.Panel6.TabIndex = 160
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LBLCDescricao)
        Me.Panel1.Controls.Add(Me.LblCCodigo)
        Me.Panel1.Controls.Add(Me.PBDelete)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 59)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(454, 28)
        Me.Panel1.TabIndex = 162
        '
        'LBLCDescricao
        '
        Me.LBLCDescricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLCDescricao.Location = New System.Drawing.Point(123, 7)
        Me.LBLCDescricao.Name = "LBLCDescricao"
        Me.LBLCDescricao.Size = New System.Drawing.Size(250, 19)
        Me.LBLCDescricao.TabIndex = 99
        Me.LBLCDescricao.Text = "Nome"
        Me.LBLCDescricao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCCodigo
        '
        Me.LblCCodigo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCCodigo.Location = New System.Drawing.Point(28, 7)
        Me.LblCCodigo.Name = "LblCCodigo"
        Me.LblCCodigo.Size = New System.Drawing.Size(91, 19)
        Me.LblCCodigo.TabIndex = 98
        Me.LblCCodigo.Text = "Código"
        Me.LblCCodigo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBDelete
        '
        Me.PBDelete.BackColor = System.Drawing.Color.White
        Me.PBDelete.BackgroundImage = My.Resources.Resources.eliminar_todos_16x16
        Me.PBDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDelete.ErrorImage = Nothing
        Me.PBDelete.Location = New System.Drawing.Point(407, 1)
        Me.PBDelete.Name = "PBDelete"
        Me.PBDelete.Size = New System.Drawing.Size(27, 27)
        Me.PBDelete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDelete.TabIndex = 97
        Me.PBDelete.TabStop = False
        '
        'PBApagarPesquisa
        '
        Me.PBApagarPesquisa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBApagarPesquisa.BackColor = System.Drawing.Color.White
        Me.PBApagarPesquisa.ErrorImage = Nothing
        Me.PBApagarPesquisa.Image = CType(resources.GetObject("PBApagarPesquisa.Image"), System.Drawing.Image)
        Me.PBApagarPesquisa.Location = New System.Drawing.Point(399, 12)
        Me.PBApagarPesquisa.Name = "PBApagarPesquisa"
        Me.PBApagarPesquisa.Size = New System.Drawing.Size(27, 27)
        Me.PBApagarPesquisa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBApagarPesquisa.TabIndex = 96
        Me.PBApagarPesquisa.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(264, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(30, 27)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 95
        Me.PictureBox2.TabStop = False
        '
        'TxtProcurarOperadores
        '
        Me.TxtProcurarOperadores.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtProcurarOperadores.BackColor = System.Drawing.Color.White
        Me.TxtProcurarOperadores.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtProcurarOperadores.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtProcurarOperadores.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtProcurarOperadores.Location = New System.Drawing.Point(297, 17)
        Me.TxtProcurarOperadores.Name = "TxtProcurarOperadores"
        Me.TxtProcurarOperadores.Size = New System.Drawing.Size(97, 16)
        Me.TxtProcurarOperadores.TabIndex = 94
        Me.TxtProcurarOperadores.Text = "Pesquisar"
        '
        'LblIndicacao
        '
        Me.LblIndicacao.AutoSize = True
        Me.LblIndicacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIndicacao.Location = New System.Drawing.Point(19, 24)
        Me.LblIndicacao.Name = "LblIndicacao"
        Me.LblIndicacao.Size = New System.Drawing.Size(160, 15)
        Me.LblIndicacao.TabIndex = 2
        Me.LblIndicacao.Text = "Selecione o artigo para editar"
        '
        'LblTexto
        '
        Me.LblTexto.AutoSize = True
        Me.LblTexto.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTexto.Location = New System.Drawing.Point(19, 8)
        Me.LblTexto.Name = "LblTexto"
        Me.LblTexto.Size = New System.Drawing.Size(105, 17)
        Me.LblTexto.TabIndex = 0
        Me.LblTexto.Text = "Lista de Artigos"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape7})
        Me.ShapeContainer2.Size = New System.Drawing.Size(454, 87)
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
        Me.RectangleShape7.Location = New System.Drawing.Point(259, 9)
        Me.RectangleShape7.Name = "RectangleShape7"
        Me.RectangleShape7.Size = New System.Drawing.Size(172, 31)
        '
        'tretret
        '
        Me.tretret.HeaderText = ""
        Me.tretret.Name = "tretret"
        Me.tretret.Visible = False
        Me.tretret.Width = 30
        '
        'CodEmpresa
        '
        Me.CodEmpresa.DataPropertyName = "CodEmpresa"
        Me.CodEmpresa.HeaderText = "CodEmpresa"
        Me.CodEmpresa.Name = "CodEmpresa"
        Me.CodEmpresa.Visible = False
        '
        'Numero
        '
        Me.Numero.DataPropertyName = "Numero"
        Me.Numero.HeaderText = "Numero"
        Me.Numero.Name = "Numero"
        '
        'Nome
        '
        Me.Nome.DataPropertyName = "Nome"
        Me.Nome.HeaderText = "Nome"
        Me.Nome.Name = "Nome"
        Me.Nome.Width = 280
        '
        'CasasDecimais
        '
        Me.CasasDecimais.DataPropertyName = "CasasDecimais"
        Me.CasasDecimais.HeaderText = "CasasDecimais"
        Me.CasasDecimais.Name = "CasasDecimais"
        Me.CasasDecimais.Visible = False
        '
        'Enviar
        '
        Me.Enviar.DataPropertyName = "Enviar"
        Me.Enviar.HeaderText = "Enviar"
        Me.Enviar.Name = "Enviar"
        Me.Enviar.Visible = False
        '
        'Column1
        '
        Me.Column1.FillWeight = 200.0!
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Image = My.Resources.Resources.eliminar_12x12_Dark
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 35
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel4.Location = New System.Drawing.Point(476, 41)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(22, 501)
        Me.Panel4.TabIndex = 174
        '
        'PnlSuperiorFamilia
        '
        Me.PnlSuperiorFamilia.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.PnlSuperiorFamilia.Controls.Add(Me.PBCancela)
        Me.PnlSuperiorFamilia.Controls.Add(Me.LblCancela)
        Me.PnlSuperiorFamilia.Controls.Add(Me.Panel7)
        Me.PnlSuperiorFamilia.Controls.Add(Me.LblGravar)
        Me.PnlSuperiorFamilia.Controls.Add(Me.PBGrava)
        Me.PnlSuperiorFamilia.Controls.Add(Me.LblIngredientesEsq)
        Me.PnlSuperiorFamilia.Controls.Add(Me.ShapeContainer1)
        Me.PnlSuperiorFamilia.Controls.Add(Me.PBAllEmpresas)
        Me.PnlSuperiorFamilia.Controls.Add(Me.PictureBox1)
        Me.PnlSuperiorFamilia.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperiorFamilia.Location = New System.Drawing.Point(498, 41)
        Me.PnlSuperiorFamilia.Name = "PnlSuperiorFamilia"
        Me.PnlSuperiorFamilia.Size = New System.Drawing.Size(702, 53)
        Me.PnlSuperiorFamilia.TabIndex = 175
        '
        'PBCancela
        '
        Me.PBCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBCancela.BackColor = System.Drawing.Color.White
        Me.PBCancela.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBCancela.ErrorImage = Nothing
        Me.PBCancela.Image = My.Resources.Resources.cancelar_12x12
        Me.PBCancela.Location = New System.Drawing.Point(463, 17)
        Me.PBCancela.Name = "PBCancela"
        Me.PBCancela.Size = New System.Drawing.Size(20, 20)
        Me.PBCancela.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBCancela.TabIndex = 201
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
        Me.LblCancela.Location = New System.Drawing.Point(487, 17)
        Me.LblCancela.Name = "LblCancela"
        Me.LblCancela.Size = New System.Drawing.Size(70, 19)
        Me.LblCancela.TabIndex = 200
        Me.LblCancela.Text = "CANCELAR"
        Me.LblCancela.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblCancela.Visible = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel7.Location = New System.Drawing.Point(680, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(22, 53)
        Me.Panel7.TabIndex = 173
        '
        'LblGravar
        '
        Me.LblGravar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblGravar.BackColor = System.Drawing.Color.White
        Me.LblGravar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblGravar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblGravar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.LblGravar.Location = New System.Drawing.Point(607, 17)
        Me.LblGravar.Name = "LblGravar"
        Me.LblGravar.Size = New System.Drawing.Size(54, 19)
        Me.LblGravar.TabIndex = 165
        Me.LblGravar.Text = "GRAVAR"
        Me.LblGravar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblGravar.Visible = False
        '
        'PBGrava
        '
        Me.PBGrava.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBGrava.BackColor = System.Drawing.Color.White
        Me.PBGrava.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBGrava.ErrorImage = Nothing
        Me.PBGrava.Image = My.Resources.Resources.gravar_16x16
        Me.PBGrava.Location = New System.Drawing.Point(582, 17)
        Me.PBGrava.Name = "PBGrava"
        Me.PBGrava.Size = New System.Drawing.Size(20, 20)
        Me.PBGrava.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBGrava.TabIndex = 171
        Me.PBGrava.TabStop = False
        Me.PBGrava.Visible = False
        '
        'LblIngredientesEsq
        '
        Me.LblIngredientesEsq.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.LblIngredientesEsq.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIngredientesEsq.ForeColor = System.Drawing.Color.White
        Me.LblIngredientesEsq.Location = New System.Drawing.Point(6, 15)
        Me.LblIngredientesEsq.Name = "LblIngredientesEsq"
        Me.LblIngredientesEsq.Size = New System.Drawing.Size(213, 26)
        Me.LblIngredientesEsq.TabIndex = 100
        Me.LblIngredientesEsq.Text = "Editar ingredientes"
        Me.LblIngredientesEsq.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSCancelar, Me.RSGravar})
        Me.ShapeContainer1.Size = New System.Drawing.Size(702, 53)
        Me.ShapeContainer1.TabIndex = 101
        Me.ShapeContainer1.TabStop = False
        '
        'RSCancelar
        '
        Me.RSCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSCancelar.BackColor = System.Drawing.Color.White
        Me.RSCancelar.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSCancelar.BorderColor = System.Drawing.Color.White
        Me.RSCancelar.CornerRadius = 5
        Me.RSCancelar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RSCancelar.Location = New System.Drawing.Point(458, 8)
        Me.RSCancelar.Name = "RSCancelar"
        Me.RSCancelar.Size = New System.Drawing.Size(103, 37)
        Me.RSCancelar.Visible = False
        '
        'RSGravar
        '
        Me.RSGravar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSGravar.BackColor = System.Drawing.Color.White
        Me.RSGravar.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSGravar.BorderColor = System.Drawing.Color.White
        Me.RSGravar.CornerRadius = 4
        Me.RSGravar.Location = New System.Drawing.Point(569, 9)
        Me.RSGravar.Name = "RSGravar"
        Me.RSGravar.Size = New System.Drawing.Size(103, 35)
        Me.RSGravar.Visible = False
        '
        'PBAllEmpresas
        '
        Me.PBAllEmpresas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBAllEmpresas.BackColor = System.Drawing.Color.White
        Me.PBAllEmpresas.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBAllEmpresas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBAllEmpresas.Location = New System.Drawing.Point(569, 9)
        Me.PBAllEmpresas.Name = "PBAllEmpresas"
        Me.PBAllEmpresas.Size = New System.Drawing.Size(103, 35)
        Me.PBAllEmpresas.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBAllEmpresas.TabIndex = 206
        Me.PBAllEmpresas.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Location = New System.Drawing.Point(458, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(103, 37)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 207
        Me.PictureBox1.TabStop = False
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.Controls.Add(Me.LblIndica2)
        Me.Panel8.Controls.Add(Me.Panel2)
        Me.Panel8.Controls.Add(Me.Panel5)
        Me.Panel8.Controls.Add(Me.LblIndicaCampos)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(498, 94)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(702, 448)
        Me.Panel8.TabIndex = 176
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 424)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(680, 24)
        Me.Panel2.TabIndex = 217
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 1
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.Location = New System.Drawing.Point(680, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(22, 448)
        Me.Panel5.TabIndex = 167
        '
        'LblIndicaCampos
        '
        Me.LblIndicaCampos.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.LblIndicaCampos.AutoSize = True
        Me.LblIndicaCampos.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIndicaCampos.Location = New System.Drawing.Point(7, 7)
        Me.LblIndicaCampos.Name = "LblIndicaCampos"
        Me.LblIndicaCampos.Size = New System.Drawing.Size(85, 17)
        Me.LblIndicaCampos.TabIndex = 3
        Me.LblIndicaCampos.Text = "Ingredientes"
        '
        'LblIndica2
        '
        Me.LblIndica2.AutoSize = True
        Me.LblIndica2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIndica2.Location = New System.Drawing.Point(6, 29)
        Me.LblIndica2.Name = "LblIndica2"
        Me.LblIndica2.Size = New System.Drawing.Size(257, 15)
        Me.LblIndica2.TabIndex = 218
        Me.LblIndica2.Text = "Selecione, edite ou adicione novos ingredientes"
        '
        'FrmIngredientesV2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1200, 600)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.PnlSuperiorFamilia)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.PnlEsqPrincipal)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.PnlSuperiorBlack)
        Me.Controls.Add(Me.PnlSuperior)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmIngredientesV2"
        Me.Text = "FrmIngredientesV2"
        Me.PnlSuperior.ResumeLayout(False)
        Me.PnlSuperiorBlack.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBReceber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEnviar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEsqPrincipal.ResumeLayout(False)
        Me.PnlEsquerdo.ResumeLayout(False)
        CType(Me.DGVOperadores, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PBDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBApagarPesquisa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlSuperiorFamilia.ResumeLayout(False)
        CType(Me.PBCancela, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGrava, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBAllEmpresas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents PnlSuperior As System.Windows.Forms.Panel
    Friend WithEvents LblNome As System.Windows.Forms.Label
    Private WithEvents PnlSuperiorBlack As System.Windows.Forms.Panel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents LblReceber As System.Windows.Forms.Label
    Friend WithEvents LblEnviar As System.Windows.Forms.Label
    Friend WithEvents PBReceber As System.Windows.Forms.PictureBox
    Friend WithEvents PBEnviar As System.Windows.Forms.PictureBox
    Friend WithEvents LblCancelar As System.Windows.Forms.Label
    Friend WithEvents PBCancelar As System.Windows.Forms.PictureBox
    Friend WithEvents ShapeContainer5 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSEnviarVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSReceberVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSCancelarVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PnlEsqPrincipal As System.Windows.Forms.Panel
    Friend WithEvents PnlEsquerdo As System.Windows.Forms.Panel
    Friend WithEvents DGVOperadores As System.Windows.Forms.DataGridView
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Private WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents LblContador As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LBLCDescricao As System.Windows.Forms.Label
    Friend WithEvents LblCCodigo As System.Windows.Forms.Label
    Friend WithEvents PBDelete As System.Windows.Forms.PictureBox
    Friend WithEvents PBApagarPesquisa As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TxtProcurarOperadores As System.Windows.Forms.TextBox
    Friend WithEvents LblIndicacao As System.Windows.Forms.Label
    Friend WithEvents LblTexto As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape7 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents tretret As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodEmpresa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Numero As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nome As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CasasDecimais As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Enviar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents PnlSuperiorFamilia As System.Windows.Forms.Panel
    Friend WithEvents PBCancela As System.Windows.Forms.PictureBox
    Friend WithEvents LblCancela As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents LblGravar As System.Windows.Forms.Label
    Friend WithEvents PBGrava As System.Windows.Forms.PictureBox
    Friend WithEvents LblIngredientesEsq As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSCancelar As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSGravar As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents PBAllEmpresas As System.Windows.Forms.PictureBox
    Public WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Private WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents LblIndicaCampos As System.Windows.Forms.Label
    Friend WithEvents LblIndica2 As System.Windows.Forms.Label
End Class
