<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmModosPagamentoV2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmModosPagamentoV2))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PnlSuperior = New System.Windows.Forms.Panel()
        Me.LblNome = New System.Windows.Forms.Label()
        Me.PnlSuperiorBlack = New System.Windows.Forms.Panel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.LblReceber = New System.Windows.Forms.Label()
        Me.PBReceber = New System.Windows.Forms.PictureBox()
        Me.LblCancelar = New System.Windows.Forms.Label()
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSReceberVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCancelarVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PBCancelar = New System.Windows.Forms.PictureBox()
        Me.PnlEsqPrincipal = New System.Windows.Forms.Panel()
        Me.PnlEsquerdo = New System.Windows.Forms.Panel()
        Me.DGVModosPaga = New System.Windows.Forms.DataGridView()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodEmpresa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Numero = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Descricao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Taxa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Enviar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.LblContador = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.LblNovo = New System.Windows.Forms.Label()
        Me.PBGravarBranco = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PBDelete = New System.Windows.Forms.PictureBox()
        Me.LBLCDescricao = New System.Windows.Forms.Label()
        Me.LblCCodigo = New System.Windows.Forms.Label()
        Me.PBApagarPesquisa = New System.Windows.Forms.PictureBox()
        Me.PBLupa = New System.Windows.Forms.PictureBox()
        Me.TxtProcurarTaxas = New System.Windows.Forms.TextBox()
        Me.LblIndicacao = New System.Windows.Forms.Label()
        Me.LblTexto = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PBGravarVermelho = New System.Windows.Forms.PictureBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PnlDireito = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.LblTipo = New System.Windows.Forms.Label()
        Me.PBMostrarTipos = New System.Windows.Forms.PictureBox()
        Me.CmbTipos = New System.Windows.Forms.ComboBox()
        Me.TxtCodigo = New System.Windows.Forms.TextBox()
        Me.TxtDescricao = New System.Windows.Forms.TextBox()
        Me.LblDescricao = New System.Windows.Forms.Label()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.LblIndicaCampos = New System.Windows.Forms.Label()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSDescricao2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCodigo2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSDescricao = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCodigo = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlSuperiorFamilia = New System.Windows.Forms.Panel()
        Me.PBCancela = New System.Windows.Forms.PictureBox()
        Me.LblCancela = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.LblGravar = New System.Windows.Forms.Label()
        Me.PBGrava = New System.Windows.Forms.PictureBox()
        Me.LblModosEsq = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSCancelar = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSGravar = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PBAllEmpresas = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PnlMsg = New System.Windows.Forms.Panel()
        Me.BtnCancelar = New System.Windows.Forms.Button()
        Me.lblMsg = New System.Windows.Forms.Label()
        Me.lblSuperior = New System.Windows.Forms.Label()
        Me.PBClose = New System.Windows.Forms.PictureBox()
        Me.BtnSim = New System.Windows.Forms.Button()
        Me.PBNao = New System.Windows.Forms.PictureBox()
        Me.PBEliminar = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSBorderForm = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.PnlSuperior.SuspendLayout()
        Me.PnlSuperiorBlack.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBReceber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEsqPrincipal.SuspendLayout()
        Me.PnlEsquerdo.SuspendLayout()
        CType(Me.DGVModosPaga, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.PBGravarBranco, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PBDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBApagarPesquisa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBLupa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGravarVermelho, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlDireito.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.PBMostrarTipos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlSuperiorFamilia.SuspendLayout()
        CType(Me.PBCancela, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGrava, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBAllEmpresas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlMsg.SuspendLayout()
        CType(Me.PBClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBNao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(0, 41)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(22, 559)
        Me.Panel3.TabIndex = 100
        '
        'PnlSuperior
        '
        Me.PnlSuperior.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.PnlSuperior.Controls.Add(Me.LblNome)
        Me.PnlSuperior.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperior.Location = New System.Drawing.Point(0, 0)
        Me.PnlSuperior.Name = "PnlSuperior"
        Me.PnlSuperior.Size = New System.Drawing.Size(1200, 41)
        Me.PnlSuperior.TabIndex = 99
        '
        'LblNome
        '
        Me.LblNome.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.LblNome.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNome.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LblNome.Location = New System.Drawing.Point(19, 9)
        Me.LblNome.Name = "LblNome"
        Me.LblNome.Size = New System.Drawing.Size(448, 29)
        Me.LblNome.TabIndex = 91
        Me.LblNome.Text = "MODO DE PAGAMENTO"
        Me.LblNome.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PnlSuperiorBlack
        '
        Me.PnlSuperiorBlack.BackColor = System.Drawing.Color.White
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox4)
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox8)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblReceber)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBReceber)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblCancelar)
        Me.PnlSuperiorBlack.Controls.Add(Me.ShapeContainer5)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBCancelar)
        Me.PnlSuperiorBlack.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlSuperiorBlack.Location = New System.Drawing.Point(22, 542)
        Me.PnlSuperiorBlack.Name = "PnlSuperiorBlack"
        Me.PnlSuperiorBlack.Size = New System.Drawing.Size(1178, 58)
        Me.PnlSuperiorBlack.TabIndex = 101
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.ErrorImage = Nothing
        Me.PictureBox4.Image = Global.CYRELIN.My.Resources.Resources.voltar_1_16x16
        Me.PictureBox4.Location = New System.Drawing.Point(45, 20)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox4.TabIndex = 97
        Me.PictureBox4.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox8.BackColor = System.Drawing.Color.White
        Me.PictureBox8.ErrorImage = Nothing
        Me.PictureBox8.Image = Global.CYRELIN.My.Resources.Resources.receber_16x16
        Me.PictureBox8.Location = New System.Drawing.Point(1068, 20)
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
        Me.LblReceber.Location = New System.Drawing.Point(1081, 19)
        Me.LblReceber.Name = "LblReceber"
        Me.LblReceber.Size = New System.Drawing.Size(80, 20)
        Me.LblReceber.TabIndex = 169
        Me.LblReceber.Text = "RECEBER"
        Me.LblReceber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PBReceber
        '
        Me.PBReceber.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBReceber.BackColor = System.Drawing.Color.White
        Me.PBReceber.BackgroundImage = CType(resources.GetObject("PBReceber.BackgroundImage"), System.Drawing.Image)
        Me.PBReceber.Location = New System.Drawing.Point(1049, 8)
        Me.PBReceber.Name = "PBReceber"
        Me.PBReceber.Size = New System.Drawing.Size(118, 44)
        Me.PBReceber.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBReceber.TabIndex = 167
        Me.PBReceber.TabStop = False
        '
        'LblCancelar
        '
        Me.LblCancelar.BackColor = System.Drawing.Color.White
        Me.LblCancelar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblCancelar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCancelar.ForeColor = System.Drawing.Color.Black
        Me.LblCancelar.Location = New System.Drawing.Point(58, 18)
        Me.LblCancelar.Name = "LblCancelar"
        Me.LblCancelar.Size = New System.Drawing.Size(77, 20)
        Me.LblCancelar.TabIndex = 165
        Me.LblCancelar.Text = "CANCELAR"
        Me.LblCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ShapeContainer5
        '
        Me.ShapeContainer5.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer5.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSReceberVer, Me.RSCancelarVer})
        Me.ShapeContainer5.Size = New System.Drawing.Size(1178, 58)
        Me.ShapeContainer5.TabIndex = 172
        Me.ShapeContainer5.TabStop = False
        '
        'RSReceberVer
        '
        Me.RSReceberVer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSReceberVer.BorderColor = System.Drawing.Color.White
        Me.RSReceberVer.CornerRadius = 3
        Me.RSReceberVer.Location = New System.Drawing.Point(1053, 14)
        Me.RSReceberVer.Name = "RSReceberVer"
        Me.RSReceberVer.Size = New System.Drawing.Size(109, 31)
        Me.RSReceberVer.Visible = False
        '
        'RSCancelarVer
        '
        Me.RSCancelarVer.BorderColor = System.Drawing.Color.White
        Me.RSCancelarVer.CornerRadius = 3
        Me.RSCancelarVer.Location = New System.Drawing.Point(34, 12)
        Me.RSCancelarVer.Name = "RSCancelarVer"
        Me.RSCancelarVer.Size = New System.Drawing.Size(104, 31)
        Me.RSCancelarVer.Visible = False
        '
        'PBCancelar
        '
        Me.PBCancelar.BackColor = System.Drawing.Color.White
        Me.PBCancelar.BackgroundImage = CType(resources.GetObject("PBCancelar.BackgroundImage"), System.Drawing.Image)
        Me.PBCancelar.Location = New System.Drawing.Point(28, 7)
        Me.PBCancelar.Name = "PBCancelar"
        Me.PBCancelar.Size = New System.Drawing.Size(118, 44)
        Me.PBCancelar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBCancelar.TabIndex = 96
        Me.PBCancelar.TabStop = False
        '
        'PnlEsqPrincipal
        '
        Me.PnlEsqPrincipal.BackColor = System.Drawing.Color.White
        Me.PnlEsqPrincipal.Controls.Add(Me.PnlEsquerdo)
        Me.PnlEsqPrincipal.Dock = System.Windows.Forms.DockStyle.Left
        Me.PnlEsqPrincipal.Location = New System.Drawing.Point(22, 41)
        Me.PnlEsqPrincipal.Name = "PnlEsqPrincipal"
        Me.PnlEsqPrincipal.Size = New System.Drawing.Size(538, 501)
        Me.PnlEsqPrincipal.TabIndex = 102
        '
        'PnlEsquerdo
        '
        Me.PnlEsquerdo.Controls.Add(Me.DGVModosPaga)
        Me.PnlEsquerdo.Controls.Add(Me.Panel9)
        Me.PnlEsquerdo.Controls.Add(Me.Panel11)
        Me.PnlEsquerdo.Controls.Add(Me.Panel6)
        Me.PnlEsquerdo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlEsquerdo.Location = New System.Drawing.Point(0, 0)
        Me.PnlEsquerdo.Name = "PnlEsquerdo"
        Me.PnlEsquerdo.Size = New System.Drawing.Size(538, 501)
        Me.PnlEsquerdo.TabIndex = 159
        '
        'DGVModosPaga
        '
        Me.DGVModosPaga.AllowUserToAddRows = False
        Me.DGVModosPaga.AllowUserToDeleteRows = False
        Me.DGVModosPaga.AllowUserToResizeColumns = False
        Me.DGVModosPaga.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGVModosPaga.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGVModosPaga.BackgroundColor = System.Drawing.Color.White
        Me.DGVModosPaga.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVModosPaga.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVModosPaga.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGVModosPaga.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVModosPaga.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column2, Me.CodEmpresa, Me.Numero, Me.Descricao, Me.Taxa, Me.Enviar, Me.Column1, Me.Column3})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVModosPaga.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGVModosPaga.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVModosPaga.GridColor = System.Drawing.Color.White
        Me.DGVModosPaga.Location = New System.Drawing.Point(22, 87)
        Me.DGVModosPaga.Name = "DGVModosPaga"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVModosPaga.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DGVModosPaga.RowHeadersVisible = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.DGVModosPaga.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DGVModosPaga.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVModosPaga.Size = New System.Drawing.Size(516, 390)
        Me.DGVModosPaga.TabIndex = 165
        '
        'Column2
        '
        Me.Column2.HeaderText = ""
        Me.Column2.Name = "Column2"
        Me.Column2.Visible = False
        Me.Column2.Width = 30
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
        'Descricao
        '
        Me.Descricao.DataPropertyName = "Descricao"
        Me.Descricao.HeaderText = "Descricao"
        Me.Descricao.Name = "Descricao"
        Me.Descricao.Width = 360
        '
        'Taxa
        '
        Me.Taxa.DataPropertyName = "Taxa"
        Me.Taxa.HeaderText = "Taxa"
        Me.Taxa.Name = "Taxa"
        Me.Taxa.Visible = False
        Me.Taxa.Width = 5
        '
        'Enviar
        '
        Me.Enviar.DataPropertyName = "Enviar"
        Me.Enviar.HeaderText = "Enviar"
        Me.Enviar.Name = "Enviar"
        Me.Enviar.Visible = False
        Me.Enviar.Width = 5
        '
        'Column1
        '
        Me.Column1.FillWeight = 200.0!
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Image = Global.CYRELIN.My.Resources.Resources.eliminar_12x12_Dark
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 35
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column3.HeaderText = "Column3"
        Me.Column3.Name = "Column3"
        '
        'Panel9
        '
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel9.Location = New System.Drawing.Point(0, 87)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(22, 390)
        Me.Panel9.TabIndex = 164
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel11.Controls.Add(Me.LblContador)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel11.Location = New System.Drawing.Point(0, 477)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(538, 24)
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
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Controls.Add(Me.LblNovo)
        Me.Panel6.Controls.Add(Me.PBGravarBranco)
        Me.Panel6.Controls.Add(Me.Panel1)
        Me.Panel6.Controls.Add(Me.PBApagarPesquisa)
        Me.Panel6.Controls.Add(Me.PBLupa)
        Me.Panel6.Controls.Add(Me.TxtProcurarTaxas)
        Me.Panel6.Controls.Add(Me.LblIndicacao)
        Me.Panel6.Controls.Add(Me.LblTexto)
        Me.Panel6.Controls.Add(Me.ShapeContainer2)
        Me.Panel6.Controls.Add(Me.PBGravarVermelho)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(538, 87)
        Me.Panel6.TabIndex = 160
        '
        'LblNovo
        '
        Me.LblNovo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblNovo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNovo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.LblNovo.Location = New System.Drawing.Point(531, 15)
        Me.LblNovo.Name = "LblNovo"
        Me.LblNovo.Size = New System.Drawing.Size(49, 19)
        Me.LblNovo.TabIndex = 164
        Me.LblNovo.Text = "NOVO"
        Me.LblNovo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBGravarBranco
        '
        Me.PBGravarBranco.BackgroundImage = Global.CYRELIN.My.Resources.Resources.Novo_Registo_Branco
        Me.PBGravarBranco.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBGravarBranco.Location = New System.Drawing.Point(498, 7)
        Me.PBGravarBranco.Name = "PBGravarBranco"
        Me.PBGravarBranco.Size = New System.Drawing.Size(86, 39)
        Me.PBGravarBranco.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PBGravarBranco.TabIndex = 163
        Me.PBGravarBranco.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PBDelete)
        Me.Panel1.Controls.Add(Me.LBLCDescricao)
        Me.Panel1.Controls.Add(Me.LblCCodigo)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 59)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(538, 28)
        Me.Panel1.TabIndex = 162
        '
        'PBDelete
        '
        Me.PBDelete.BackColor = System.Drawing.Color.White
        Me.PBDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDelete.ErrorImage = Nothing
        Me.PBDelete.Image = Global.CYRELIN.My.Resources.Resources.eliminar_todos_16x16
        Me.PBDelete.Location = New System.Drawing.Point(488, -1)
        Me.PBDelete.Name = "PBDelete"
        Me.PBDelete.Size = New System.Drawing.Size(27, 27)
        Me.PBDelete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDelete.TabIndex = 97
        Me.PBDelete.TabStop = False
        '
        'LBLCDescricao
        '
        Me.LBLCDescricao.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLCDescricao.Location = New System.Drawing.Point(136, 6)
        Me.LBLCDescricao.Name = "LBLCDescricao"
        Me.LBLCDescricao.Size = New System.Drawing.Size(372, 19)
        Me.LBLCDescricao.TabIndex = 7
        Me.LBLCDescricao.Text = "Nome"
        Me.LBLCDescricao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCCodigo
        '
        Me.LblCCodigo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCCodigo.Location = New System.Drawing.Point(36, 6)
        Me.LblCCodigo.Name = "LblCCodigo"
        Me.LblCCodigo.Size = New System.Drawing.Size(91, 19)
        Me.LblCCodigo.TabIndex = 6
        Me.LblCCodigo.Text = "Código"
        Me.LblCCodigo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBApagarPesquisa
        '
        Me.PBApagarPesquisa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBApagarPesquisa.BackColor = System.Drawing.Color.White
        Me.PBApagarPesquisa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBApagarPesquisa.ErrorImage = Nothing
        Me.PBApagarPesquisa.Image = CType(resources.GetObject("PBApagarPesquisa.Image"), System.Drawing.Image)
        Me.PBApagarPesquisa.Location = New System.Drawing.Point(444, 14)
        Me.PBApagarPesquisa.Name = "PBApagarPesquisa"
        Me.PBApagarPesquisa.Size = New System.Drawing.Size(27, 27)
        Me.PBApagarPesquisa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBApagarPesquisa.TabIndex = 96
        Me.PBApagarPesquisa.TabStop = False
        Me.PBApagarPesquisa.Visible = False
        '
        'PBLupa
        '
        Me.PBLupa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBLupa.BackColor = System.Drawing.Color.White
        Me.PBLupa.Image = CType(resources.GetObject("PBLupa.Image"), System.Drawing.Image)
        Me.PBLupa.Location = New System.Drawing.Point(309, 14)
        Me.PBLupa.Name = "PBLupa"
        Me.PBLupa.Size = New System.Drawing.Size(30, 27)
        Me.PBLupa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBLupa.TabIndex = 95
        Me.PBLupa.TabStop = False
        '
        'TxtProcurarTaxas
        '
        Me.TxtProcurarTaxas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtProcurarTaxas.BackColor = System.Drawing.Color.White
        Me.TxtProcurarTaxas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtProcurarTaxas.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtProcurarTaxas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtProcurarTaxas.Location = New System.Drawing.Point(342, 20)
        Me.TxtProcurarTaxas.Name = "TxtProcurarTaxas"
        Me.TxtProcurarTaxas.Size = New System.Drawing.Size(97, 15)
        Me.TxtProcurarTaxas.TabIndex = 94
        Me.TxtProcurarTaxas.Text = "Pesquisar"
        '
        'LblIndicacao
        '
        Me.LblIndicacao.AutoSize = True
        Me.LblIndicacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIndicacao.Location = New System.Drawing.Point(19, 24)
        Me.LblIndicacao.Name = "LblIndicacao"
        Me.LblIndicacao.Size = New System.Drawing.Size(116, 15)
        Me.LblIndicacao.TabIndex = 2
        Me.LblIndicacao.Text = "Selecione para editar"
        '
        'LblTexto
        '
        Me.LblTexto.AutoSize = True
        Me.LblTexto.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTexto.Location = New System.Drawing.Point(19, 8)
        Me.LblTexto.Name = "LblTexto"
        Me.LblTexto.Size = New System.Drawing.Size(220, 20)
        Me.LblTexto.TabIndex = 0
        Me.LblTexto.Text = "Lista de Modos de pagamento"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape7})
        Me.ShapeContainer2.Size = New System.Drawing.Size(538, 87)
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
        Me.RectangleShape7.Location = New System.Drawing.Point(303, 11)
        Me.RectangleShape7.Name = "RectangleShape7"
        Me.RectangleShape7.Size = New System.Drawing.Size(172, 31)
        '
        'PBGravarVermelho
        '
        Me.PBGravarVermelho.BackgroundImage = Global.CYRELIN.My.Resources.Resources.Novo_Registo_Vermelho
        Me.PBGravarVermelho.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PBGravarVermelho.Location = New System.Drawing.Point(498, 7)
        Me.PBGravarVermelho.Name = "PBGravarVermelho"
        Me.PBGravarVermelho.Size = New System.Drawing.Size(88, 40)
        Me.PBGravarVermelho.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PBGravarVermelho.TabIndex = 165
        Me.PBGravarVermelho.TabStop = False
        Me.PBGravarVermelho.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel4.Location = New System.Drawing.Point(560, 41)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(22, 501)
        Me.Panel4.TabIndex = 103
        '
        'PnlDireito
        '
        Me.PnlDireito.Controls.Add(Me.Panel5)
        Me.PnlDireito.Controls.Add(Me.Panel2)
        Me.PnlDireito.Controls.Add(Me.Panel8)
        Me.PnlDireito.Controls.Add(Me.PnlSuperiorFamilia)
        Me.PnlDireito.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlDireito.Location = New System.Drawing.Point(582, 41)
        Me.PnlDireito.Name = "PnlDireito"
        Me.PnlDireito.Size = New System.Drawing.Size(618, 501)
        Me.PnlDireito.TabIndex = 163
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.Location = New System.Drawing.Point(596, 59)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(22, 418)
        Me.Panel5.TabIndex = 166
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 477)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(618, 24)
        Me.Panel2.TabIndex = 164
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 15)
        Me.Label2.TabIndex = 1
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.Controls.Add(Me.LblTipo)
        Me.Panel8.Controls.Add(Me.PBMostrarTipos)
        Me.Panel8.Controls.Add(Me.CmbTipos)
        Me.Panel8.Controls.Add(Me.TxtCodigo)
        Me.Panel8.Controls.Add(Me.TxtDescricao)
        Me.Panel8.Controls.Add(Me.LblDescricao)
        Me.Panel8.Controls.Add(Me.LblCodigo)
        Me.Panel8.Controls.Add(Me.LblIndicaCampos)
        Me.Panel8.Controls.Add(Me.ShapeContainer3)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 59)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(618, 442)
        Me.Panel8.TabIndex = 163
        '
        'LblTipo
        '
        Me.LblTipo.AutoSize = True
        Me.LblTipo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTipo.Location = New System.Drawing.Point(16, 111)
        Me.LblTipo.Name = "LblTipo"
        Me.LblTipo.Size = New System.Drawing.Size(29, 13)
        Me.LblTipo.TabIndex = 114
        Me.LblTipo.Text = "Tipo"
        '
        'PBMostrarTipos
        '
        Me.PBMostrarTipos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMostrarTipos.Image = Global.CYRELIN.My.Resources.Resources.baixo_10x10
        Me.PBMostrarTipos.Location = New System.Drawing.Point(172, 136)
        Me.PBMostrarTipos.Name = "PBMostrarTipos"
        Me.PBMostrarTipos.Size = New System.Drawing.Size(22, 23)
        Me.PBMostrarTipos.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMostrarTipos.TabIndex = 113
        Me.PBMostrarTipos.TabStop = False
        '
        'CmbTipos
        '
        Me.CmbTipos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbTipos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbTipos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbTipos.Location = New System.Drawing.Point(18, 136)
        Me.CmbTipos.Name = "CmbTipos"
        Me.CmbTipos.Size = New System.Drawing.Size(176, 23)
        Me.CmbTipos.TabIndex = 112
        Me.CmbTipos.Tag = ""
        '
        'TxtCodigo
        '
        Me.TxtCodigo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtCodigo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtCodigo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodigo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtCodigo.Location = New System.Drawing.Point(19, 68)
        Me.TxtCodigo.MaxLength = 5
        Me.TxtCodigo.Name = "TxtCodigo"
        Me.TxtCodigo.Size = New System.Drawing.Size(76, 16)
        Me.TxtCodigo.TabIndex = 100
        '
        'TxtDescricao
        '
        Me.TxtDescricao.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtDescricao.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtDescricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDescricao.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtDescricao.Location = New System.Drawing.Point(117, 66)
        Me.TxtDescricao.MaxLength = 30
        Me.TxtDescricao.Name = "TxtDescricao"
        Me.TxtDescricao.Size = New System.Drawing.Size(401, 16)
        Me.TxtDescricao.TabIndex = 101
        '
        'LblDescricao
        '
        Me.LblDescricao.AutoSize = True
        Me.LblDescricao.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescricao.Location = New System.Drawing.Point(113, 42)
        Me.LblDescricao.Name = "LblDescricao"
        Me.LblDescricao.Size = New System.Drawing.Size(56, 13)
        Me.LblDescricao.TabIndex = 6
        Me.LblDescricao.Text = "Descrição"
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
        Me.LblIndicaCampos.Size = New System.Drawing.Size(445, 17)
        Me.LblIndicaCampos.TabIndex = 3
        Me.LblIndicaCampos.Text = "Preencha os campos que se seguem para editar o modo de pagamento"
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape5, Me.RSDescricao2, Me.RSCodigo2, Me.RSDescricao, Me.RSCodigo})
        Me.ShapeContainer3.Size = New System.Drawing.Size(618, 442)
        Me.ShapeContainer3.TabIndex = 4
        Me.ShapeContainer3.TabStop = False
        '
        'RectangleShape5
        '
        Me.RectangleShape5.BackColor = System.Drawing.Color.White
        Me.RectangleShape5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape5.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape5.CornerRadius = 5
        Me.RectangleShape5.Location = New System.Drawing.Point(13, 131)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(186, 31)
        '
        'RSDescricao2
        '
        Me.RSDescricao2.BackColor = System.Drawing.Color.White
        Me.RSDescricao2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSDescricao2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSDescricao2.CornerRadius = 5
        Me.RSDescricao2.Location = New System.Drawing.Point(111, 59)
        Me.RSDescricao2.Name = "RSDescricao2"
        Me.RSDescricao2.Size = New System.Drawing.Size(414, 31)
        Me.RSDescricao2.Visible = False
        '
        'RSCodigo2
        '
        Me.RSCodigo2.BackColor = System.Drawing.Color.White
        Me.RSCodigo2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSCodigo2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSCodigo2.CornerRadius = 5
        Me.RSCodigo2.Location = New System.Drawing.Point(14, 59)
        Me.RSCodigo2.Name = "RSCodigo2"
        Me.RSCodigo2.Size = New System.Drawing.Size(88, 31)
        Me.RSCodigo2.Visible = False
        '
        'RSDescricao
        '
        Me.RSDescricao.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSDescricao.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSDescricao.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSDescricao.CornerRadius = 1
        Me.RSDescricao.Location = New System.Drawing.Point(113, 59)
        Me.RSDescricao.Name = "RSDescricao"
        Me.RSDescricao.Size = New System.Drawing.Size(406, 31)
        '
        'RSCodigo
        '
        Me.RSCodigo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSCodigo.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSCodigo.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSCodigo.CornerRadius = 1
        Me.RSCodigo.Location = New System.Drawing.Point(14, 59)
        Me.RSCodigo.Name = "RSCodigo"
        Me.RSCodigo.Size = New System.Drawing.Size(88, 31)
        '
        'PnlSuperiorFamilia
        '
        Me.PnlSuperiorFamilia.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.PnlSuperiorFamilia.Controls.Add(Me.PBCancela)
        Me.PnlSuperiorFamilia.Controls.Add(Me.LblCancela)
        Me.PnlSuperiorFamilia.Controls.Add(Me.Panel7)
        Me.PnlSuperiorFamilia.Controls.Add(Me.LblGravar)
        Me.PnlSuperiorFamilia.Controls.Add(Me.PBGrava)
        Me.PnlSuperiorFamilia.Controls.Add(Me.LblModosEsq)
        Me.PnlSuperiorFamilia.Controls.Add(Me.ShapeContainer1)
        Me.PnlSuperiorFamilia.Controls.Add(Me.PBAllEmpresas)
        Me.PnlSuperiorFamilia.Controls.Add(Me.PictureBox1)
        Me.PnlSuperiorFamilia.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperiorFamilia.Location = New System.Drawing.Point(0, 0)
        Me.PnlSuperiorFamilia.Name = "PnlSuperiorFamilia"
        Me.PnlSuperiorFamilia.Size = New System.Drawing.Size(618, 59)
        Me.PnlSuperiorFamilia.TabIndex = 162
        '
        'PBCancela
        '
        Me.PBCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBCancela.BackColor = System.Drawing.Color.White
        Me.PBCancela.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBCancela.ErrorImage = Nothing
        Me.PBCancela.Image = Global.CYRELIN.My.Resources.Resources.cancelar_12x12
        Me.PBCancela.Location = New System.Drawing.Point(375, 19)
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
        Me.LblCancela.Location = New System.Drawing.Point(399, 19)
        Me.LblCancela.Name = "LblCancela"
        Me.LblCancela.Size = New System.Drawing.Size(70, 19)
        Me.LblCancela.TabIndex = 202
        Me.LblCancela.Text = "CANCELAR"
        Me.LblCancela.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblCancela.Visible = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel7.Location = New System.Drawing.Point(596, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(22, 59)
        Me.Panel7.TabIndex = 172
        '
        'LblGravar
        '
        Me.LblGravar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblGravar.BackColor = System.Drawing.Color.White
        Me.LblGravar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblGravar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblGravar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.LblGravar.Location = New System.Drawing.Point(518, 17)
        Me.LblGravar.Name = "LblGravar"
        Me.LblGravar.Size = New System.Drawing.Size(56, 19)
        Me.LblGravar.TabIndex = 165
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
        Me.PBGrava.Image = Global.CYRELIN.My.Resources.Resources.gravar_16x16
        Me.PBGrava.Location = New System.Drawing.Point(495, 17)
        Me.PBGrava.Name = "PBGrava"
        Me.PBGrava.Size = New System.Drawing.Size(20, 20)
        Me.PBGrava.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBGrava.TabIndex = 171
        Me.PBGrava.TabStop = False
        Me.PBGrava.Visible = False
        '
        'LblModosEsq
        '
        Me.LblModosEsq.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.LblModosEsq.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblModosEsq.ForeColor = System.Drawing.Color.White
        Me.LblModosEsq.Location = New System.Drawing.Point(6, 15)
        Me.LblModosEsq.Name = "LblModosEsq"
        Me.LblModosEsq.Size = New System.Drawing.Size(339, 25)
        Me.LblModosEsq.TabIndex = 100
        Me.LblModosEsq.Text = "Editar Modo de pagamento"
        Me.LblModosEsq.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSCancelar, Me.RSGravar})
        Me.ShapeContainer1.Size = New System.Drawing.Size(618, 59)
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
        Me.RSCancelar.Location = New System.Drawing.Point(369, 9)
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
        Me.RSGravar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RSGravar.Location = New System.Drawing.Point(483, 9)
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
        Me.PBAllEmpresas.Location = New System.Drawing.Point(483, 9)
        Me.PBAllEmpresas.Name = "PBAllEmpresas"
        Me.PBAllEmpresas.Size = New System.Drawing.Size(103, 35)
        Me.PBAllEmpresas.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBAllEmpresas.TabIndex = 207
        Me.PBAllEmpresas.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Location = New System.Drawing.Point(369, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(103, 37)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 208
        Me.PictureBox1.TabStop = False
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
        Me.PnlMsg.Controls.Add(Me.ShapeContainer4)
        Me.PnlMsg.Location = New System.Drawing.Point(373, 206)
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
        Me.lblSuperior.Location = New System.Drawing.Point(12, 5)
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
        Me.BtnSim.Image = Global.CYRELIN.My.Resources.Resources.red_eliminar_12x12
        Me.BtnSim.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnSim.Location = New System.Drawing.Point(284, 144)
        Me.BtnSim.Name = "BtnSim"
        Me.BtnSim.Size = New System.Drawing.Size(106, 30)
        Me.BtnSim.TabIndex = 205
        Me.BtnSim.Text = "      ELIMINAR"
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
        Me.PBEliminar.Size = New System.Drawing.Size(116, 41)
        Me.PBEliminar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEliminar.TabIndex = 202
        Me.PBEliminar.TabStop = False
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape3, Me.RSBorderForm, Me.RectangleShape2})
        Me.ShapeContainer4.Size = New System.Drawing.Size(403, 188)
        Me.ShapeContainer4.TabIndex = 209
        Me.ShapeContainer4.TabStop = False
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
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.FillWeight = 200.0!
        Me.DataGridViewImageColumn1.HeaderText = "Column1"
        Me.DataGridViewImageColumn1.Image = Global.CYRELIN.My.Resources.Resources.eliminar_12x12_Dark
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.Width = 35
        '
        'FrmModosPagamentoV2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1200, 600)
        Me.Controls.Add(Me.PnlMsg)
        Me.Controls.Add(Me.PnlDireito)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.PnlEsqPrincipal)
        Me.Controls.Add(Me.PnlSuperiorBlack)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.PnlSuperior)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmModosPagamentoV2"
        Me.Text = "FrmModosPagamentoV2"
        Me.PnlSuperior.ResumeLayout(False)
        Me.PnlSuperiorBlack.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBReceber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEsqPrincipal.ResumeLayout(False)
        Me.PnlEsquerdo.ResumeLayout(False)
        CType(Me.DGVModosPaga, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.PBGravarBranco, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PBDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBApagarPesquisa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBLupa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGravarVermelho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlDireito.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.PBMostrarTipos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlSuperiorFamilia.ResumeLayout(False)
        CType(Me.PBCancela, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGrava, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBAllEmpresas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlMsg.ResumeLayout(False)
        CType(Me.PBClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBNao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel3 As Panel
    Private WithEvents PnlSuperior As Panel
    Friend WithEvents LblNome As Label
    Private WithEvents PnlSuperiorBlack As Panel
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents LblReceber As Label
    Friend WithEvents PBReceber As PictureBox
    Friend WithEvents LblCancelar As Label
    Friend WithEvents ShapeContainer5 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSReceberVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSCancelarVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PBCancelar As PictureBox
    Friend WithEvents PnlEsqPrincipal As Panel
    Friend WithEvents PnlEsquerdo As Panel
    Friend WithEvents DGVModosPaga As DataGridView
    Friend WithEvents Panel9 As Panel
    Private WithEvents Panel11 As Panel
    Friend WithEvents LblContador As Label
    Friend WithEvents Panel6 As Panel
    Friend WithEvents LblNovo As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents PBDelete As PictureBox
    Friend WithEvents LBLCDescricao As Label
    Friend WithEvents LblCCodigo As Label
    Friend WithEvents PBApagarPesquisa As PictureBox
    Friend WithEvents PBLupa As PictureBox
    Friend WithEvents TxtProcurarTaxas As TextBox
    Friend WithEvents LblIndicacao As Label
    Friend WithEvents LblTexto As Label
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape7 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PBGravarVermelho As PictureBox
    Friend WithEvents Panel4 As Panel
    Friend WithEvents PnlDireito As Panel
    Friend WithEvents Panel5 As Panel
    Private WithEvents Panel2 As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents Panel8 As Panel
    Friend WithEvents TxtCodigo As TextBox
    Friend WithEvents TxtDescricao As TextBox
    Friend WithEvents LblDescricao As Label
    Friend WithEvents LblCodigo As Label
    Friend WithEvents LblIndicaCampos As Label
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSDescricao2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSCodigo2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSDescricao As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSCodigo As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PnlSuperiorFamilia As Panel
    Friend WithEvents PBCancela As PictureBox
    Friend WithEvents LblCancela As Label
    Friend WithEvents Panel7 As Panel
    Friend WithEvents LblGravar As Label
    Friend WithEvents PBGrava As PictureBox
    Friend WithEvents LblModosEsq As Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSCancelar As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSGravar As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents PBAllEmpresas As PictureBox
    Public WithEvents PictureBox1 As PictureBox
    Friend WithEvents PnlMsg As Panel
    Friend WithEvents BtnCancelar As Button
    Friend WithEvents lblMsg As Label
    Friend WithEvents lblSuperior As Label
    Friend WithEvents PBClose As PictureBox
    Friend WithEvents BtnSim As Button
    Friend WithEvents PBNao As PictureBox
    Friend WithEvents PBEliminar As PictureBox
    Friend WithEvents ShapeContainer4 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSBorderForm As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents PBMostrarTipos As PictureBox
    Friend WithEvents CmbTipos As ComboBox
    Friend WithEvents LblTipo As Label
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents DataGridViewImageColumn1 As DataGridViewImageColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents CodEmpresa As DataGridViewTextBoxColumn
    Friend WithEvents Numero As DataGridViewTextBoxColumn
    Friend WithEvents Descricao As DataGridViewTextBoxColumn
    Friend WithEvents Taxa As DataGridViewTextBoxColumn
    Friend WithEvents Enviar As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewImageColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents PBGravarBranco As PictureBox
End Class
