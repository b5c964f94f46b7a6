Partial Class FrmConfPerfis
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmConfPerfis))
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PnlSuperiorBlack = New System.Windows.Forms.Panel()
        Me.PBCancel = New System.Windows.Forms.PictureBox()
        Me.LblCancelar = New System.Windows.Forms.Label()
        Me.PBCancelar = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSCancelarVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PnlEsquerdo = New System.Windows.Forms.Panel()
        Me.PnlDireito = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.PBChkVerPrecoCusto = New System.Windows.Forms.PictureBox()
        Me.PBChkAlterarDB = New System.Windows.Forms.PictureBox()
        Me.PBChkImportarTabelas = New System.Windows.Forms.PictureBox()
        Me.PBChkImportarDocs = New System.Windows.Forms.PictureBox()
        Me.PBChkReceberDados = New System.Windows.Forms.PictureBox()
        Me.PBChkEnviarDados = New System.Windows.Forms.PictureBox()
        Me.PBChkSelectAll = New System.Windows.Forms.PictureBox()
        Me.PBChkCriarEditarPerfis = New System.Windows.Forms.PictureBox()
        Me.PBChkCriarEditarUsers = New System.Windows.Forms.PictureBox()
        Me.PBChkAlterarPrecos = New System.Windows.Forms.PictureBox()
        Me.PBChkAlterarArtigos = New System.Windows.Forms.PictureBox()
        Me.PBChkAlterarTaxas = New System.Windows.Forms.PictureBox()
        Me.PBChkAlterarFamilias = New System.Windows.Forms.PictureBox()
        Me.PBChkAlterarUnidades = New System.Windows.Forms.PictureBox()
        Me.ChkAlterarUnidades = New System.Windows.Forms.CheckBox()
        Me.ChkVerPrecosCusto = New System.Windows.Forms.CheckBox()
        Me.ChkAlterarBD = New System.Windows.Forms.CheckBox()
        Me.ChkImportarTabelas = New System.Windows.Forms.CheckBox()
        Me.ChkImportarDocs = New System.Windows.Forms.CheckBox()
        Me.ChkReceberDados = New System.Windows.Forms.CheckBox()
        Me.ChkEnviarDados = New System.Windows.Forms.CheckBox()
        Me.ChkAlterarFamilias = New System.Windows.Forms.CheckBox()
        Me.ChkAlterarTaxas = New System.Windows.Forms.CheckBox()
        Me.ChkAlterarArtigos = New System.Windows.Forms.CheckBox()
        Me.ChkAlterarPrecos = New System.Windows.Forms.CheckBox()
        Me.ChkCriarEditarUsers = New System.Windows.Forms.CheckBox()
        Me.ChkCriarEditarPerfis = New System.Windows.Forms.CheckBox()
        Me.ChkTodas = New System.Windows.Forms.CheckBox()
        Me.LblActivo = New System.Windows.Forms.Label()
        Me.ChkAdmin = New System.Windows.Forms.PictureBox()
        Me.ChkNotAdmin = New System.Windows.Forms.PictureBox()
        Me.LblPermissoes = New System.Windows.Forms.Label()
        Me.TxtNome = New System.Windows.Forms.TextBox()
        Me.LblNomePerfil = New System.Windows.Forms.Label()
        Me.LblIndicaCampos = New System.Windows.Forms.Label()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSNome2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSNome = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlSuperiorUsers = New System.Windows.Forms.Panel()
        Me.PBCancela = New System.Windows.Forms.PictureBox()
        Me.LblCancela = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.LblGravar = New System.Windows.Forms.Label()
        Me.PBGrava = New System.Windows.Forms.PictureBox()
        Me.LblPerfisEsq = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSCancelar = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSGravar = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PBAllEmpresas = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.PnlEsqPrincipal = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.DGVPerfis = New System.Windows.Forms.DataGridView()
        Me.NomePerfil = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Admin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SelectAll = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.LblContador = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.LblNovo = New System.Windows.Forms.Label()
        Me.PBGravarBranco = New System.Windows.Forms.PictureBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.PBDelete = New System.Windows.Forms.PictureBox()
        Me.LblCNome = New System.Windows.Forms.Label()
        Me.PBApagarPesquisa = New System.Windows.Forms.PictureBox()
        Me.PBLupa = New System.Windows.Forms.PictureBox()
        Me.TxtProcurarPerfis = New System.Windows.Forms.TextBox()
        Me.LblIndicacao = New System.Windows.Forms.Label()
        Me.LblTexto = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PBGravarVermelho = New System.Windows.Forms.PictureBox()
        Me.PnlSuperior = New System.Windows.Forms.Panel()
        Me.LblConfig5 = New System.Windows.Forms.Label()
        Me.LblConfig4 = New System.Windows.Forms.Label()
        Me.LblConfig3 = New System.Windows.Forms.Label()
        Me.LblConfig2 = New System.Windows.Forms.Label()
        Me.PnlBarraBotoes = New System.Windows.Forms.Panel()
        Me.LblConfig1 = New System.Windows.Forms.Label()
        Me.LblConfig0 = New System.Windows.Forms.Label()
        Me.LblGeral = New System.Windows.Forms.Label()
        Me.LblNome = New System.Windows.Forms.Label()
        Me.PnlMsg = New System.Windows.Forms.Panel()
        Me.lblMsg = New System.Windows.Forms.Label()
        Me.lblSuperior = New System.Windows.Forms.Label()
        Me.PBClose = New System.Windows.Forms.PictureBox()
        Me.BtnSim = New System.Windows.Forms.Button()
        Me.BtnCancelar = New System.Windows.Forms.Button()
        Me.PBNao = New System.Windows.Forms.PictureBox()
        Me.PBEliminar = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSBorderForm = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlSuperiorBlack.SuspendLayout()
        CType(Me.PBCancel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEsquerdo.SuspendLayout()
        Me.PnlDireito.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        CType(Me.PBChkVerPrecoCusto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBChkAlterarDB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBChkImportarTabelas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBChkImportarDocs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBChkReceberDados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBChkEnviarDados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBChkSelectAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBChkCriarEditarPerfis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBChkCriarEditarUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBChkAlterarPrecos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBChkAlterarArtigos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBChkAlterarTaxas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBChkAlterarFamilias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBChkAlterarUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkAdmin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkNotAdmin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlSuperiorUsers.SuspendLayout()
        CType(Me.PBCancela, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGrava, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBAllEmpresas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEsqPrincipal.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.DGVPerfis, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.PBGravarBranco, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        CType(Me.PBDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBApagarPesquisa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBLupa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGravarVermelho, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlSuperior.SuspendLayout()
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
        Me.Panel3.Location = New System.Drawing.Point(0, 67)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(22, 475)
        Me.Panel3.TabIndex = 166
        '
        'PnlSuperiorBlack
        '
        Me.PnlSuperiorBlack.BackColor = System.Drawing.Color.White
        Me.PnlSuperiorBlack.Controls.Add(Me.PBCancel)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblCancelar)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBCancelar)
        Me.PnlSuperiorBlack.Controls.Add(Me.ShapeContainer5)
        Me.PnlSuperiorBlack.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlSuperiorBlack.Location = New System.Drawing.Point(0, 542)
        Me.PnlSuperiorBlack.Name = "PnlSuperiorBlack"
        Me.PnlSuperiorBlack.Size = New System.Drawing.Size(1178, 58)
        Me.PnlSuperiorBlack.TabIndex = 165
        '
        'PBCancel
        '
        Me.PBCancel.BackColor = System.Drawing.Color.White
        Me.PBCancel.ErrorImage = Nothing
        Me.PBCancel.Image = My.Resources.Resources.voltar_1_16x16
        Me.PBCancel.Location = New System.Drawing.Point(33, 17)
        Me.PBCancel.Name = "PBCancel"
        Me.PBCancel.Size = New System.Drawing.Size(20, 20)
        Me.PBCancel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBCancel.TabIndex = 97
        Me.PBCancel.TabStop = False
        '
        'LblCancelar
        '
        Me.LblCancelar.BackColor = System.Drawing.Color.White
        Me.LblCancelar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblCancelar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCancelar.ForeColor = System.Drawing.Color.Black
        Me.LblCancelar.Location = New System.Drawing.Point(48, 18)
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
        Me.PBCancelar.Location = New System.Drawing.Point(20, 7)
        Me.PBCancelar.Name = "PBCancelar"
        Me.PBCancelar.Size = New System.Drawing.Size(118, 44)
        Me.PBCancelar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBCancelar.TabIndex = 167
        Me.PBCancelar.TabStop = False
        '
        'ShapeContainer5
        '
        Me.ShapeContainer5.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer5.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSCancelarVer})
        Me.ShapeContainer5.Size = New System.Drawing.Size(1178, 58)
        Me.ShapeContainer5.TabIndex = 166
        Me.ShapeContainer5.TabStop = False
        '
        'RSCancelarVer
        '
        Me.RSCancelarVer.BorderColor = System.Drawing.Color.White
        Me.RSCancelarVer.CornerRadius = 3
        Me.RSCancelarVer.Location = New System.Drawing.Point(24, 12)
        Me.RSCancelarVer.Name = "RSCancelarVer"
        Me.RSCancelarVer.Size = New System.Drawing.Size(105, 31)
        Me.RSCancelarVer.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(1178, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(22, 600)
        Me.Panel2.TabIndex = 167
        '
        'PnlEsquerdo
        '
        Me.PnlEsquerdo.BackColor = System.Drawing.Color.White
        Me.PnlEsquerdo.Controls.Add(Me.PnlDireito)
        Me.PnlEsquerdo.Controls.Add(Me.Panel10)
        Me.PnlEsquerdo.Controls.Add(Me.PnlEsqPrincipal)
        Me.PnlEsquerdo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlEsquerdo.Location = New System.Drawing.Point(22, 67)
        Me.PnlEsquerdo.Name = "PnlEsquerdo"
        Me.PnlEsquerdo.Size = New System.Drawing.Size(1156, 475)
        Me.PnlEsquerdo.TabIndex = 168
        '
        'PnlDireito
        '
        Me.PnlDireito.Controls.Add(Me.Panel12)
        Me.PnlDireito.Controls.Add(Me.Panel13)
        Me.PnlDireito.Controls.Add(Me.Panel14)
        Me.PnlDireito.Controls.Add(Me.PnlSuperiorUsers)
        Me.PnlDireito.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlDireito.Location = New System.Drawing.Point(583, 0)
        Me.PnlDireito.Name = "PnlDireito"
        Me.PnlDireito.Size = New System.Drawing.Size(573, 475)
        Me.PnlDireito.TabIndex = 166
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel12.Location = New System.Drawing.Point(551, 59)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(22, 392)
        Me.Panel12.TabIndex = 166
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel13.Controls.Add(Me.Label2)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel13.Location = New System.Drawing.Point(0, 451)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(573, 24)
        Me.Panel13.TabIndex = 164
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
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.White
        Me.Panel14.Controls.Add(Me.PBChkVerPrecoCusto)
        Me.Panel14.Controls.Add(Me.PBChkAlterarDB)
        Me.Panel14.Controls.Add(Me.PBChkImportarTabelas)
        Me.Panel14.Controls.Add(Me.PBChkImportarDocs)
        Me.Panel14.Controls.Add(Me.PBChkReceberDados)
        Me.Panel14.Controls.Add(Me.PBChkEnviarDados)
        Me.Panel14.Controls.Add(Me.PBChkSelectAll)
        Me.Panel14.Controls.Add(Me.PBChkCriarEditarPerfis)
        Me.Panel14.Controls.Add(Me.PBChkCriarEditarUsers)
        Me.Panel14.Controls.Add(Me.PBChkAlterarPrecos)
        Me.Panel14.Controls.Add(Me.PBChkAlterarArtigos)
        Me.Panel14.Controls.Add(Me.PBChkAlterarTaxas)
        Me.Panel14.Controls.Add(Me.PBChkAlterarFamilias)
        Me.Panel14.Controls.Add(Me.PBChkAlterarUnidades)
        Me.Panel14.Controls.Add(Me.ChkAlterarUnidades)
        Me.Panel14.Controls.Add(Me.ChkVerPrecosCusto)
        Me.Panel14.Controls.Add(Me.ChkAlterarBD)
        Me.Panel14.Controls.Add(Me.ChkImportarTabelas)
        Me.Panel14.Controls.Add(Me.ChkImportarDocs)
        Me.Panel14.Controls.Add(Me.ChkReceberDados)
        Me.Panel14.Controls.Add(Me.ChkEnviarDados)
        Me.Panel14.Controls.Add(Me.ChkAlterarFamilias)
        Me.Panel14.Controls.Add(Me.ChkAlterarTaxas)
        Me.Panel14.Controls.Add(Me.ChkAlterarArtigos)
        Me.Panel14.Controls.Add(Me.ChkAlterarPrecos)
        Me.Panel14.Controls.Add(Me.ChkCriarEditarUsers)
        Me.Panel14.Controls.Add(Me.ChkCriarEditarPerfis)
        Me.Panel14.Controls.Add(Me.ChkTodas)
        Me.Panel14.Controls.Add(Me.LblActivo)
        Me.Panel14.Controls.Add(Me.ChkAdmin)
        Me.Panel14.Controls.Add(Me.ChkNotAdmin)
        Me.Panel14.Controls.Add(Me.LblPermissoes)
        Me.Panel14.Controls.Add(Me.TxtNome)
        Me.Panel14.Controls.Add(Me.LblNomePerfil)
        Me.Panel14.Controls.Add(Me.LblIndicaCampos)
        Me.Panel14.Controls.Add(Me.ShapeContainer3)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.Location = New System.Drawing.Point(0, 59)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(573, 416)
        Me.Panel14.TabIndex = 163
        '
        'PBChkVerPrecoCusto
        '
        Me.PBChkVerPrecoCusto.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PBChkVerPrecoCusto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBChkVerPrecoCusto.ErrorImage = Nothing
        Me.PBChkVerPrecoCusto.Image = My.Resources.Resources.check_10x10_White
        Me.PBChkVerPrecoCusto.Location = New System.Drawing.Point(240, 341)
        Me.PBChkVerPrecoCusto.Name = "PBChkVerPrecoCusto"
        Me.PBChkVerPrecoCusto.Size = New System.Drawing.Size(13, 13)
        Me.PBChkVerPrecoCusto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBChkVerPrecoCusto.TabIndex = 208
        Me.PBChkVerPrecoCusto.TabStop = False
        Me.PBChkVerPrecoCusto.Visible = False
        '
        'PBChkAlterarDB
        '
        Me.PBChkAlterarDB.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PBChkAlterarDB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBChkAlterarDB.ErrorImage = Nothing
        Me.PBChkAlterarDB.Image = My.Resources.Resources.check_10x10_White
        Me.PBChkAlterarDB.Location = New System.Drawing.Point(240, 307)
        Me.PBChkAlterarDB.Name = "PBChkAlterarDB"
        Me.PBChkAlterarDB.Size = New System.Drawing.Size(13, 13)
        Me.PBChkAlterarDB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBChkAlterarDB.TabIndex = 207
        Me.PBChkAlterarDB.TabStop = False
        Me.PBChkAlterarDB.Visible = False
        '
        'PBChkImportarTabelas
        '
        Me.PBChkImportarTabelas.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PBChkImportarTabelas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBChkImportarTabelas.ErrorImage = Nothing
        Me.PBChkImportarTabelas.Image = My.Resources.Resources.check_10x10_White
        Me.PBChkImportarTabelas.Location = New System.Drawing.Point(240, 269)
        Me.PBChkImportarTabelas.Name = "PBChkImportarTabelas"
        Me.PBChkImportarTabelas.Size = New System.Drawing.Size(13, 13)
        Me.PBChkImportarTabelas.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBChkImportarTabelas.TabIndex = 206
        Me.PBChkImportarTabelas.TabStop = False
        Me.PBChkImportarTabelas.Visible = False
        '
        'PBChkImportarDocs
        '
        Me.PBChkImportarDocs.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PBChkImportarDocs.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBChkImportarDocs.ErrorImage = Nothing
        Me.PBChkImportarDocs.Image = My.Resources.Resources.check_10x10_White
        Me.PBChkImportarDocs.Location = New System.Drawing.Point(240, 232)
        Me.PBChkImportarDocs.Name = "PBChkImportarDocs"
        Me.PBChkImportarDocs.Size = New System.Drawing.Size(13, 13)
        Me.PBChkImportarDocs.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBChkImportarDocs.TabIndex = 205
        Me.PBChkImportarDocs.TabStop = False
        Me.PBChkImportarDocs.Visible = False
        '
        'PBChkReceberDados
        '
        Me.PBChkReceberDados.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PBChkReceberDados.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBChkReceberDados.ErrorImage = Nothing
        Me.PBChkReceberDados.Image = My.Resources.Resources.check_10x10_White
        Me.PBChkReceberDados.Location = New System.Drawing.Point(240, 198)
        Me.PBChkReceberDados.Name = "PBChkReceberDados"
        Me.PBChkReceberDados.Size = New System.Drawing.Size(13, 13)
        Me.PBChkReceberDados.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBChkReceberDados.TabIndex = 204
        Me.PBChkReceberDados.TabStop = False
        Me.PBChkReceberDados.Visible = False
        '
        'PBChkEnviarDados
        '
        Me.PBChkEnviarDados.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PBChkEnviarDados.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBChkEnviarDados.ErrorImage = Nothing
        Me.PBChkEnviarDados.Image = My.Resources.Resources.check_10x10_White
        Me.PBChkEnviarDados.Location = New System.Drawing.Point(240, 163)
        Me.PBChkEnviarDados.Name = "PBChkEnviarDados"
        Me.PBChkEnviarDados.Size = New System.Drawing.Size(13, 13)
        Me.PBChkEnviarDados.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBChkEnviarDados.TabIndex = 203
        Me.PBChkEnviarDados.TabStop = False
        Me.PBChkEnviarDados.Visible = False
        '
        'PBChkSelectAll
        '
        Me.PBChkSelectAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PBChkSelectAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBChkSelectAll.ErrorImage = Nothing
        Me.PBChkSelectAll.Image = My.Resources.Resources.check_10x10_White
        Me.PBChkSelectAll.Location = New System.Drawing.Point(19, 128)
        Me.PBChkSelectAll.Name = "PBChkSelectAll"
        Me.PBChkSelectAll.Size = New System.Drawing.Size(13, 13)
        Me.PBChkSelectAll.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBChkSelectAll.TabIndex = 202
        Me.PBChkSelectAll.TabStop = False
        Me.PBChkSelectAll.Visible = False
        '
        'PBChkCriarEditarPerfis
        '
        Me.PBChkCriarEditarPerfis.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PBChkCriarEditarPerfis.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBChkCriarEditarPerfis.ErrorImage = Nothing
        Me.PBChkCriarEditarPerfis.Image = My.Resources.Resources.check_10x10_White
        Me.PBChkCriarEditarPerfis.Location = New System.Drawing.Point(19, 163)
        Me.PBChkCriarEditarPerfis.Name = "PBChkCriarEditarPerfis"
        Me.PBChkCriarEditarPerfis.Size = New System.Drawing.Size(13, 13)
        Me.PBChkCriarEditarPerfis.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBChkCriarEditarPerfis.TabIndex = 201
        Me.PBChkCriarEditarPerfis.TabStop = False
        Me.PBChkCriarEditarPerfis.Visible = False
        '
        'PBChkCriarEditarUsers
        '
        Me.PBChkCriarEditarUsers.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PBChkCriarEditarUsers.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBChkCriarEditarUsers.ErrorImage = Nothing
        Me.PBChkCriarEditarUsers.Image = My.Resources.Resources.check_10x10_White
        Me.PBChkCriarEditarUsers.Location = New System.Drawing.Point(19, 198)
        Me.PBChkCriarEditarUsers.Name = "PBChkCriarEditarUsers"
        Me.PBChkCriarEditarUsers.Size = New System.Drawing.Size(13, 13)
        Me.PBChkCriarEditarUsers.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBChkCriarEditarUsers.TabIndex = 200
        Me.PBChkCriarEditarUsers.TabStop = False
        Me.PBChkCriarEditarUsers.Visible = False
        '
        'PBChkAlterarPrecos
        '
        Me.PBChkAlterarPrecos.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PBChkAlterarPrecos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBChkAlterarPrecos.ErrorImage = Nothing
        Me.PBChkAlterarPrecos.Image = My.Resources.Resources.check_10x10_White
        Me.PBChkAlterarPrecos.Location = New System.Drawing.Point(19, 232)
        Me.PBChkAlterarPrecos.Name = "PBChkAlterarPrecos"
        Me.PBChkAlterarPrecos.Size = New System.Drawing.Size(13, 13)
        Me.PBChkAlterarPrecos.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBChkAlterarPrecos.TabIndex = 199
        Me.PBChkAlterarPrecos.TabStop = False
        Me.PBChkAlterarPrecos.Visible = False
        '
        'PBChkAlterarArtigos
        '
        Me.PBChkAlterarArtigos.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PBChkAlterarArtigos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBChkAlterarArtigos.ErrorImage = Nothing
        Me.PBChkAlterarArtigos.Image = My.Resources.Resources.check_10x10_White
        Me.PBChkAlterarArtigos.Location = New System.Drawing.Point(19, 269)
        Me.PBChkAlterarArtigos.Name = "PBChkAlterarArtigos"
        Me.PBChkAlterarArtigos.Size = New System.Drawing.Size(13, 13)
        Me.PBChkAlterarArtigos.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBChkAlterarArtigos.TabIndex = 198
        Me.PBChkAlterarArtigos.TabStop = False
        Me.PBChkAlterarArtigos.Visible = False
        '
        'PBChkAlterarTaxas
        '
        Me.PBChkAlterarTaxas.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PBChkAlterarTaxas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBChkAlterarTaxas.ErrorImage = Nothing
        Me.PBChkAlterarTaxas.Image = My.Resources.Resources.check_10x10_White
        Me.PBChkAlterarTaxas.Location = New System.Drawing.Point(19, 307)
        Me.PBChkAlterarTaxas.Name = "PBChkAlterarTaxas"
        Me.PBChkAlterarTaxas.Size = New System.Drawing.Size(13, 13)
        Me.PBChkAlterarTaxas.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBChkAlterarTaxas.TabIndex = 197
        Me.PBChkAlterarTaxas.TabStop = False
        Me.PBChkAlterarTaxas.Visible = False
        '
        'PBChkAlterarFamilias
        '
        Me.PBChkAlterarFamilias.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PBChkAlterarFamilias.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBChkAlterarFamilias.ErrorImage = Nothing
        Me.PBChkAlterarFamilias.Image = My.Resources.Resources.check_10x10_White
        Me.PBChkAlterarFamilias.Location = New System.Drawing.Point(19, 341)
        Me.PBChkAlterarFamilias.Name = "PBChkAlterarFamilias"
        Me.PBChkAlterarFamilias.Size = New System.Drawing.Size(13, 13)
        Me.PBChkAlterarFamilias.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBChkAlterarFamilias.TabIndex = 196
        Me.PBChkAlterarFamilias.TabStop = False
        Me.PBChkAlterarFamilias.Visible = False
        '
        'PBChkAlterarUnidades
        '
        Me.PBChkAlterarUnidades.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PBChkAlterarUnidades.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBChkAlterarUnidades.ErrorImage = Nothing
        Me.PBChkAlterarUnidades.Image = My.Resources.Resources.check_10x10_White
        Me.PBChkAlterarUnidades.Location = New System.Drawing.Point(19, 373)
        Me.PBChkAlterarUnidades.Name = "PBChkAlterarUnidades"
        Me.PBChkAlterarUnidades.Size = New System.Drawing.Size(13, 13)
        Me.PBChkAlterarUnidades.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBChkAlterarUnidades.TabIndex = 195
        Me.PBChkAlterarUnidades.TabStop = False
        Me.PBChkAlterarUnidades.Visible = False
        '
        'ChkAlterarUnidades
        '
        Me.ChkAlterarUnidades.AutoSize = True
        Me.ChkAlterarUnidades.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkAlterarUnidades.Location = New System.Drawing.Point(19, 372)
        Me.ChkAlterarUnidades.Name = "ChkAlterarUnidades"
        Me.ChkAlterarUnidades.Size = New System.Drawing.Size(112, 17)
        Me.ChkAlterarUnidades.TabIndex = 188
        Me.ChkAlterarUnidades.Text = "Alterar Unidades"
        Me.ChkAlterarUnidades.UseVisualStyleBackColor = True
        '
        'ChkVerPrecosCusto
        '
        Me.ChkVerPrecosCusto.AutoSize = True
        Me.ChkVerPrecosCusto.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkVerPrecosCusto.Location = New System.Drawing.Point(240, 340)
        Me.ChkVerPrecosCusto.Name = "ChkVerPrecosCusto"
        Me.ChkVerPrecosCusto.Size = New System.Drawing.Size(126, 17)
        Me.ChkVerPrecosCusto.TabIndex = 194
        Me.ChkVerPrecosCusto.Text = "Ver preços de custo"
        Me.ChkVerPrecosCusto.UseVisualStyleBackColor = True
        '
        'ChkAlterarBD
        '
        Me.ChkAlterarBD.AutoSize = True
        Me.ChkAlterarBD.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkAlterarBD.Location = New System.Drawing.Point(240, 306)
        Me.ChkAlterarBD.Name = "ChkAlterarBD"
        Me.ChkAlterarBD.Size = New System.Drawing.Size(138, 17)
        Me.ChkAlterarBD.TabIndex = 193
        Me.ChkAlterarBD.Text = "Alterar base de dados"
        Me.ChkAlterarBD.UseVisualStyleBackColor = True
        '
        'ChkImportarTabelas
        '
        Me.ChkImportarTabelas.AutoSize = True
        Me.ChkImportarTabelas.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkImportarTabelas.Location = New System.Drawing.Point(240, 268)
        Me.ChkImportarTabelas.Name = "ChkImportarTabelas"
        Me.ChkImportarTabelas.Size = New System.Drawing.Size(110, 17)
        Me.ChkImportarTabelas.TabIndex = 192
        Me.ChkImportarTabelas.Text = "Importar Tabelas"
        Me.ChkImportarTabelas.UseVisualStyleBackColor = True
        '
        'ChkImportarDocs
        '
        Me.ChkImportarDocs.AutoSize = True
        Me.ChkImportarDocs.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkImportarDocs.Location = New System.Drawing.Point(240, 231)
        Me.ChkImportarDocs.Name = "ChkImportarDocs"
        Me.ChkImportarDocs.Size = New System.Drawing.Size(138, 17)
        Me.ChkImportarDocs.TabIndex = 191
        Me.ChkImportarDocs.Text = "Importar Documentos"
        Me.ChkImportarDocs.UseVisualStyleBackColor = True
        '
        'ChkReceberDados
        '
        Me.ChkReceberDados.AutoSize = True
        Me.ChkReceberDados.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkReceberDados.Location = New System.Drawing.Point(240, 197)
        Me.ChkReceberDados.Name = "ChkReceberDados"
        Me.ChkReceberDados.Size = New System.Drawing.Size(102, 17)
        Me.ChkReceberDados.TabIndex = 190
        Me.ChkReceberDados.Text = "Receber dados"
        Me.ChkReceberDados.UseVisualStyleBackColor = True
        '
        'ChkEnviarDados
        '
        Me.ChkEnviarDados.AutoSize = True
        Me.ChkEnviarDados.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkEnviarDados.Location = New System.Drawing.Point(240, 162)
        Me.ChkEnviarDados.Name = "ChkEnviarDados"
        Me.ChkEnviarDados.Size = New System.Drawing.Size(92, 17)
        Me.ChkEnviarDados.TabIndex = 189
        Me.ChkEnviarDados.Text = "Enviar dados"
        Me.ChkEnviarDados.UseVisualStyleBackColor = True
        '
        'ChkAlterarFamilias
        '
        Me.ChkAlterarFamilias.AutoSize = True
        Me.ChkAlterarFamilias.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkAlterarFamilias.Location = New System.Drawing.Point(19, 340)
        Me.ChkAlterarFamilias.Name = "ChkAlterarFamilias"
        Me.ChkAlterarFamilias.Size = New System.Drawing.Size(104, 17)
        Me.ChkAlterarFamilias.TabIndex = 187
        Me.ChkAlterarFamilias.Text = "Alterar Famílias"
        Me.ChkAlterarFamilias.UseVisualStyleBackColor = True
        '
        'ChkAlterarTaxas
        '
        Me.ChkAlterarTaxas.AutoSize = True
        Me.ChkAlterarTaxas.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkAlterarTaxas.Location = New System.Drawing.Point(19, 306)
        Me.ChkAlterarTaxas.Name = "ChkAlterarTaxas"
        Me.ChkAlterarTaxas.Size = New System.Drawing.Size(89, 17)
        Me.ChkAlterarTaxas.TabIndex = 186
        Me.ChkAlterarTaxas.Text = "Alterar Taxas"
        Me.ChkAlterarTaxas.UseVisualStyleBackColor = True
        '
        'ChkAlterarArtigos
        '
        Me.ChkAlterarArtigos.AutoSize = True
        Me.ChkAlterarArtigos.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkAlterarArtigos.Location = New System.Drawing.Point(19, 268)
        Me.ChkAlterarArtigos.Name = "ChkAlterarArtigos"
        Me.ChkAlterarArtigos.Size = New System.Drawing.Size(100, 17)
        Me.ChkAlterarArtigos.TabIndex = 185
        Me.ChkAlterarArtigos.Text = "Alterar Artigos"
        Me.ChkAlterarArtigos.UseVisualStyleBackColor = True
        '
        'ChkAlterarPrecos
        '
        Me.ChkAlterarPrecos.AutoSize = True
        Me.ChkAlterarPrecos.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkAlterarPrecos.Location = New System.Drawing.Point(19, 231)
        Me.ChkAlterarPrecos.Name = "ChkAlterarPrecos"
        Me.ChkAlterarPrecos.Size = New System.Drawing.Size(96, 17)
        Me.ChkAlterarPrecos.TabIndex = 184
        Me.ChkAlterarPrecos.Text = "Alterar Preços"
        Me.ChkAlterarPrecos.UseVisualStyleBackColor = True
        '
        'ChkCriarEditarUsers
        '
        Me.ChkCriarEditarUsers.AutoSize = True
        Me.ChkCriarEditarUsers.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCriarEditarUsers.Location = New System.Drawing.Point(19, 197)
        Me.ChkCriarEditarUsers.Name = "ChkCriarEditarUsers"
        Me.ChkCriarEditarUsers.Size = New System.Drawing.Size(148, 17)
        Me.ChkCriarEditarUsers.TabIndex = 183
        Me.ChkCriarEditarUsers.Text = "Criar/Editar Utilizadores"
        Me.ChkCriarEditarUsers.UseVisualStyleBackColor = True
        '
        'ChkCriarEditarPerfis
        '
        Me.ChkCriarEditarPerfis.AutoSize = True
        Me.ChkCriarEditarPerfis.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCriarEditarPerfis.Location = New System.Drawing.Point(19, 162)
        Me.ChkCriarEditarPerfis.Name = "ChkCriarEditarPerfis"
        Me.ChkCriarEditarPerfis.Size = New System.Drawing.Size(115, 17)
        Me.ChkCriarEditarPerfis.TabIndex = 182
        Me.ChkCriarEditarPerfis.Text = "Criar/Editar Perfis"
        Me.ChkCriarEditarPerfis.UseVisualStyleBackColor = True
        '
        'ChkTodas
        '
        Me.ChkTodas.AutoSize = True
        Me.ChkTodas.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkTodas.Location = New System.Drawing.Point(19, 127)
        Me.ChkTodas.Name = "ChkTodas"
        Me.ChkTodas.Size = New System.Drawing.Size(111, 17)
        Me.ChkTodas.TabIndex = 181
        Me.ChkTodas.Text = "Selecionar todas"
        Me.ChkTodas.UseVisualStyleBackColor = True
        '
        'LblActivo
        '
        Me.LblActivo.AutoSize = True
        Me.LblActivo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblActivo.Location = New System.Drawing.Point(393, 67)
        Me.LblActivo.Name = "LblActivo"
        Me.LblActivo.Size = New System.Drawing.Size(38, 13)
        Me.LblActivo.TabIndex = 180
        Me.LblActivo.Text = "Activo"
        Me.LblActivo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ChkAdmin
        '
        Me.ChkAdmin.BackColor = System.Drawing.Color.White
        Me.ChkAdmin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChkAdmin.ErrorImage = Nothing
        Me.ChkAdmin.Image = My.Resources.Resources.switch_on_24x24
        Me.ChkAdmin.Location = New System.Drawing.Point(354, 64)
        Me.ChkAdmin.Name = "ChkAdmin"
        Me.ChkAdmin.Size = New System.Drawing.Size(37, 20)
        Me.ChkAdmin.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.ChkAdmin.TabIndex = 175
        Me.ChkAdmin.TabStop = False
        Me.ChkAdmin.Visible = False
        '
        'ChkNotAdmin
        '
        Me.ChkNotAdmin.BackColor = System.Drawing.Color.White
        Me.ChkNotAdmin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChkNotAdmin.ErrorImage = Nothing
        Me.ChkNotAdmin.Image = My.Resources.Resources.switch_off_24x24_Grey
        Me.ChkNotAdmin.Location = New System.Drawing.Point(354, 64)
        Me.ChkNotAdmin.Name = "ChkNotAdmin"
        Me.ChkNotAdmin.Size = New System.Drawing.Size(37, 20)
        Me.ChkNotAdmin.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.ChkNotAdmin.TabIndex = 174
        Me.ChkNotAdmin.TabStop = False
        '
        'LblPermissoes
        '
        Me.LblPermissoes.AutoSize = True
        Me.LblPermissoes.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPermissoes.Location = New System.Drawing.Point(12, 99)
        Me.LblPermissoes.Name = "LblPermissoes"
        Me.LblPermissoes.Size = New System.Drawing.Size(65, 13)
        Me.LblPermissoes.TabIndex = 106
        Me.LblPermissoes.Text = "Permissões"
        '
        'TxtNome
        '
        Me.TxtNome.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtNome.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtNome.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNome.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtNome.Location = New System.Drawing.Point(19, 68)
        Me.TxtNome.MaxLength = 50
        Me.TxtNome.Name = "TxtNome"
        Me.TxtNome.Size = New System.Drawing.Size(326, 16)
        Me.TxtNome.TabIndex = 100
        '
        'LblNomePerfil
        '
        Me.LblNomePerfil.AutoSize = True
        Me.LblNomePerfil.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomePerfil.Location = New System.Drawing.Point(11, 42)
        Me.LblNomePerfil.Name = "LblNomePerfil"
        Me.LblNomePerfil.Size = New System.Drawing.Size(83, 13)
        Me.LblNomePerfil.TabIndex = 5
        Me.LblNomePerfil.Text = "Nome do Perfil"
        '
        'LblIndicaCampos
        '
        Me.LblIndicaCampos.AutoSize = True
        Me.LblIndicaCampos.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIndicaCampos.Location = New System.Drawing.Point(7, 12)
        Me.LblIndicaCampos.Name = "LblIndicaCampos"
        Me.LblIndicaCampos.Size = New System.Drawing.Size(349, 17)
        Me.LblIndicaCampos.TabIndex = 3
        Me.LblIndicaCampos.Text = "Preencha os campos que se seguem para editar o perfil"
        Me.LblIndicaCampos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSNome2, Me.RSNome})
        Me.ShapeContainer3.Size = New System.Drawing.Size(573, 416)
        Me.ShapeContainer3.TabIndex = 4
        Me.ShapeContainer3.TabStop = False
        '
        'RSNome2
        '
        Me.RSNome2.BackColor = System.Drawing.Color.White
        Me.RSNome2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSNome2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSNome2.CornerRadius = 5
        Me.RSNome2.Location = New System.Drawing.Point(14, 59)
        Me.RSNome2.Name = "RSNome2"
        Me.RSNome2.Size = New System.Drawing.Size(336, 31)
        Me.RSNome2.Visible = False
        '
        'RSNome
        '
        Me.RSNome.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSNome.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSNome.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSNome.CornerRadius = 1
        Me.RSNome.Location = New System.Drawing.Point(14, 59)
        Me.RSNome.Name = "RSNome"
        Me.RSNome.Size = New System.Drawing.Size(339, 31)
        '
        'PnlSuperiorUsers
        '
        Me.PnlSuperiorUsers.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.PnlSuperiorUsers.Controls.Add(Me.PBCancela)
        Me.PnlSuperiorUsers.Controls.Add(Me.LblCancela)
        Me.PnlSuperiorUsers.Controls.Add(Me.Panel15)
        Me.PnlSuperiorUsers.Controls.Add(Me.LblGravar)
        Me.PnlSuperiorUsers.Controls.Add(Me.PBGrava)
        Me.PnlSuperiorUsers.Controls.Add(Me.LblPerfisEsq)
        Me.PnlSuperiorUsers.Controls.Add(Me.ShapeContainer1)
        Me.PnlSuperiorUsers.Controls.Add(Me.PBAllEmpresas)
        Me.PnlSuperiorUsers.Controls.Add(Me.PictureBox1)
        Me.PnlSuperiorUsers.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperiorUsers.Location = New System.Drawing.Point(0, 0)
        Me.PnlSuperiorUsers.Name = "PnlSuperiorUsers"
        Me.PnlSuperiorUsers.Size = New System.Drawing.Size(573, 59)
        Me.PnlSuperiorUsers.TabIndex = 162
        '
        'PBCancela
        '
        Me.PBCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBCancela.BackColor = System.Drawing.Color.White
        Me.PBCancela.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBCancela.ErrorImage = Nothing
        Me.PBCancela.Image = My.Resources.Resources.cancelar_12x12
        Me.PBCancela.Location = New System.Drawing.Point(331, 18)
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
        Me.LblCancela.Location = New System.Drawing.Point(355, 18)
        Me.LblCancela.Name = "LblCancela"
        Me.LblCancela.Size = New System.Drawing.Size(70, 19)
        Me.LblCancela.TabIndex = 200
        Me.LblCancela.Text = "CANCELAR"
        Me.LblCancela.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblCancela.Visible = False
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel15.Location = New System.Drawing.Point(551, 0)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(22, 59)
        Me.Panel15.TabIndex = 172
        '
        'LblGravar
        '
        Me.LblGravar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblGravar.BackColor = System.Drawing.Color.White
        Me.LblGravar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblGravar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblGravar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.LblGravar.Location = New System.Drawing.Point(460, 18)
        Me.LblGravar.Name = "LblGravar"
        Me.LblGravar.Size = New System.Drawing.Size(73, 19)
        Me.LblGravar.TabIndex = 165
        Me.LblGravar.Text = "GRAVAR"
        Me.LblGravar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblGravar.Visible = False
        '
        'PBGrava
        '
        Me.PBGrava.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBGrava.BackColor = System.Drawing.Color.White
        Me.PBGrava.ErrorImage = Nothing
        Me.PBGrava.Image = My.Resources.Resources.gravar_16x16
        Me.PBGrava.Location = New System.Drawing.Point(440, 17)
        Me.PBGrava.Name = "PBGrava"
        Me.PBGrava.Size = New System.Drawing.Size(20, 20)
        Me.PBGrava.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBGrava.TabIndex = 171
        Me.PBGrava.TabStop = False
        Me.PBGrava.Visible = False
        '
        'LblPerfisEsq
        '
        Me.LblPerfisEsq.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.LblPerfisEsq.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPerfisEsq.ForeColor = System.Drawing.Color.White
        Me.LblPerfisEsq.Location = New System.Drawing.Point(6, 15)
        Me.LblPerfisEsq.Name = "LblPerfisEsq"
        Me.LblPerfisEsq.Size = New System.Drawing.Size(218, 22)
        Me.LblPerfisEsq.TabIndex = 100
        Me.LblPerfisEsq.Text = "Editar Perfil"
        Me.LblPerfisEsq.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSCancelar, Me.RSGravar})
        Me.ShapeContainer1.Size = New System.Drawing.Size(573, 59)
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
        Me.RSCancelar.Location = New System.Drawing.Point(327, 9)
        Me.RSCancelar.Name = "RSCancelar"
        Me.RSCancelar.Size = New System.Drawing.Size(101, 35)
        Me.RSCancelar.Visible = False
        '
        'RSGravar
        '
        Me.RSGravar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSGravar.BackColor = System.Drawing.Color.White
        Me.RSGravar.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSGravar.BorderColor = System.Drawing.Color.White
        Me.RSGravar.CornerRadius = 4
        Me.RSGravar.Location = New System.Drawing.Point(436, 9)
        Me.RSGravar.Name = "RSGravar"
        Me.RSGravar.Size = New System.Drawing.Size(101, 35)
        Me.RSGravar.Visible = False
        '
        'PBAllEmpresas
        '
        Me.PBAllEmpresas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBAllEmpresas.BackColor = System.Drawing.Color.White
        Me.PBAllEmpresas.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBAllEmpresas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBAllEmpresas.Location = New System.Drawing.Point(436, 9)
        Me.PBAllEmpresas.Name = "PBAllEmpresas"
        Me.PBAllEmpresas.Size = New System.Drawing.Size(101, 35)
        Me.PBAllEmpresas.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBAllEmpresas.TabIndex = 205
        Me.PBAllEmpresas.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Location = New System.Drawing.Point(327, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(101, 35)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 206
        Me.PictureBox1.TabStop = False
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel10.Location = New System.Drawing.Point(561, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(22, 475)
        Me.Panel10.TabIndex = 165
        '
        'PnlEsqPrincipal
        '
        Me.PnlEsqPrincipal.BackColor = System.Drawing.Color.White
        Me.PnlEsqPrincipal.Controls.Add(Me.Panel4)
        Me.PnlEsqPrincipal.Dock = System.Windows.Forms.DockStyle.Left
        Me.PnlEsqPrincipal.Location = New System.Drawing.Point(0, 0)
        Me.PnlEsqPrincipal.Name = "PnlEsqPrincipal"
        Me.PnlEsqPrincipal.Size = New System.Drawing.Size(561, 475)
        Me.PnlEsqPrincipal.TabIndex = 164
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.DGVPerfis)
        Me.Panel4.Controls.Add(Me.Panel9)
        Me.Panel4.Controls.Add(Me.Panel11)
        Me.Panel4.Controls.Add(Me.Panel7)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(561, 475)
        Me.Panel4.TabIndex = 159
        '
        'DGVPerfis
        '
        Me.DGVPerfis.AllowUserToAddRows = False
        Me.DGVPerfis.AllowUserToDeleteRows = False
        Me.DGVPerfis.AllowUserToResizeColumns = False
        Me.DGVPerfis.AllowUserToResizeRows = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGVPerfis.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DGVPerfis.BackgroundColor = System.Drawing.Color.White
        Me.DGVPerfis.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVPerfis.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVPerfis.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DGVPerfis.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVPerfis.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NomePerfil, Me.Column1, Me.Admin, Me.SelectAll})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVPerfis.DefaultCellStyle = DataGridViewCellStyle7
        Me.DGVPerfis.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVPerfis.GridColor = System.Drawing.Color.White
        Me.DGVPerfis.Location = New System.Drawing.Point(22, 87)
        Me.DGVPerfis.Name = "DGVPerfis"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVPerfis.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DGVPerfis.RowHeadersVisible = False
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle9.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.DGVPerfis.RowsDefaultCellStyle = DataGridViewCellStyle9
        Me.DGVPerfis.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVPerfis.Size = New System.Drawing.Size(539, 364)
        Me.DGVPerfis.TabIndex = 165
        Me.DGVPerfis.TabStop = False
        '
        'NomePerfil
        '
        Me.NomePerfil.DataPropertyName = "NomePerfil"
        Me.NomePerfil.HeaderText = "NomePerfil"
        Me.NomePerfil.Name = "NomePerfil"
        Me.NomePerfil.Width = 490
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column1.FillWeight = 200.0!
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Image = My.Resources.Resources.eliminar_12x12_Dark
        Me.Column1.Name = "Column1"
        '
        'Admin
        '
        Me.Admin.DataPropertyName = "Admin"
        Me.Admin.HeaderText = "Admin"
        Me.Admin.Name = "Admin"
        Me.Admin.Visible = False
        '
        'SelectAll
        '
        Me.SelectAll.DataPropertyName = "SelectAll"
        Me.SelectAll.HeaderText = "SelectAll"
        Me.SelectAll.Name = "SelectAll"
        Me.SelectAll.Visible = False
        '
        'Panel9
        '
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel9.Location = New System.Drawing.Point(0, 87)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(22, 364)
        Me.Panel9.TabIndex = 164
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel11.Controls.Add(Me.LblContador)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel11.Location = New System.Drawing.Point(0, 451)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(561, 24)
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
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.Controls.Add(Me.LblNovo)
        Me.Panel7.Controls.Add(Me.PBGravarBranco)
        Me.Panel7.Controls.Add(Me.Panel8)
        Me.Panel7.Controls.Add(Me.PBApagarPesquisa)
        Me.Panel7.Controls.Add(Me.PBLupa)
        Me.Panel7.Controls.Add(Me.TxtProcurarPerfis)
        Me.Panel7.Controls.Add(Me.LblIndicacao)
        Me.Panel7.Controls.Add(Me.LblTexto)
        Me.Panel7.Controls.Add(Me.ShapeContainer2)
        Me.Panel7.Controls.Add(Me.PBGravarVermelho)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(561, 87)
        Me.Panel7.TabIndex = 160
        '
        'LblNovo
        '
        Me.LblNovo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblNovo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNovo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.LblNovo.Location = New System.Drawing.Point(503, 27)
        Me.LblNovo.Name = "LblNovo"
        Me.LblNovo.Size = New System.Drawing.Size(49, 19)
        Me.LblNovo.TabIndex = 164
        Me.LblNovo.Text = "NOVO"
        Me.LblNovo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBGravarBranco
        '
        Me.PBGravarBranco.BackgroundImage = My.Resources.Resources.Novo_Registo_Branco
        Me.PBGravarBranco.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBGravarBranco.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBGravarBranco.Location = New System.Drawing.Point(471, 19)
        Me.PBGravarBranco.Name = "PBGravarBranco"
        Me.PBGravarBranco.Size = New System.Drawing.Size(86, 39)
        Me.PBGravarBranco.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PBGravarBranco.TabIndex = 163
        Me.PBGravarBranco.TabStop = False
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.PBDelete)
        Me.Panel8.Controls.Add(Me.LblCNome)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel8.Location = New System.Drawing.Point(0, 59)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(561, 28)
        Me.Panel8.TabIndex = 162
        '
        'PBDelete
        '
        Me.PBDelete.BackColor = System.Drawing.Color.White
        Me.PBDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDelete.ErrorImage = Nothing
        Me.PBDelete.Image = My.Resources.Resources.eliminar_todos_16x16
        Me.PBDelete.Location = New System.Drawing.Point(519, -1)
        Me.PBDelete.Name = "PBDelete"
        Me.PBDelete.Size = New System.Drawing.Size(27, 27)
        Me.PBDelete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDelete.TabIndex = 97
        Me.PBDelete.TabStop = False
        '
        'LblCNome
        '
        Me.LblCNome.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCNome.Location = New System.Drawing.Point(35, 6)
        Me.LblCNome.Name = "LblCNome"
        Me.LblCNome.Size = New System.Drawing.Size(238, 19)
        Me.LblCNome.TabIndex = 6
        Me.LblCNome.Text = "Nome"
        Me.LblCNome.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBApagarPesquisa
        '
        Me.PBApagarPesquisa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBApagarPesquisa.BackColor = System.Drawing.Color.White
        Me.PBApagarPesquisa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBApagarPesquisa.ErrorImage = Nothing
        Me.PBApagarPesquisa.Image = CType(resources.GetObject("PBApagarPesquisa.Image"), System.Drawing.Image)
        Me.PBApagarPesquisa.Location = New System.Drawing.Point(411, 26)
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
        Me.PBLupa.Location = New System.Drawing.Point(276, 26)
        Me.PBLupa.Name = "PBLupa"
        Me.PBLupa.Size = New System.Drawing.Size(30, 27)
        Me.PBLupa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBLupa.TabIndex = 95
        Me.PBLupa.TabStop = False
        '
        'TxtProcurarPerfis
        '
        Me.TxtProcurarPerfis.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtProcurarPerfis.BackColor = System.Drawing.Color.White
        Me.TxtProcurarPerfis.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtProcurarPerfis.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtProcurarPerfis.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtProcurarPerfis.Location = New System.Drawing.Point(309, 32)
        Me.TxtProcurarPerfis.Name = "TxtProcurarPerfis"
        Me.TxtProcurarPerfis.Size = New System.Drawing.Size(97, 15)
        Me.TxtProcurarPerfis.TabIndex = 94
        Me.TxtProcurarPerfis.TabStop = False
        Me.TxtProcurarPerfis.Text = "Pesquisar"
        '
        'LblIndicacao
        '
        Me.LblIndicacao.AutoSize = True
        Me.LblIndicacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIndicacao.Location = New System.Drawing.Point(21, 40)
        Me.LblIndicacao.Name = "LblIndicacao"
        Me.LblIndicacao.Size = New System.Drawing.Size(156, 15)
        Me.LblIndicacao.TabIndex = 2
        Me.LblIndicacao.Text = "Selecione o Perfil para editar"
        '
        'LblTexto
        '
        Me.LblTexto.AutoSize = True
        Me.LblTexto.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTexto.Location = New System.Drawing.Point(21, 24)
        Me.LblTexto.Name = "LblTexto"
        Me.LblTexto.Size = New System.Drawing.Size(107, 20)
        Me.LblTexto.TabIndex = 0
        Me.LblTexto.Text = "Lista de Perfis"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape7})
        Me.ShapeContainer2.Size = New System.Drawing.Size(561, 87)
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
        Me.RectangleShape7.Location = New System.Drawing.Point(270, 23)
        Me.RectangleShape7.Name = "RectangleShape7"
        Me.RectangleShape7.Size = New System.Drawing.Size(172, 31)
        '
        'PBGravarVermelho
        '
        Me.PBGravarVermelho.BackgroundImage = My.Resources.Resources.Novo_Registo_Vermelho
        Me.PBGravarVermelho.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PBGravarVermelho.Location = New System.Drawing.Point(469, 20)
        Me.PBGravarVermelho.Name = "PBGravarVermelho"
        Me.PBGravarVermelho.Size = New System.Drawing.Size(88, 40)
        Me.PBGravarVermelho.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PBGravarVermelho.TabIndex = 165
        Me.PBGravarVermelho.TabStop = False
        Me.PBGravarVermelho.Visible = False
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
        Me.PnlSuperior.Size = New System.Drawing.Size(1178, 67)
        Me.PnlSuperior.TabIndex = 164
        '
        'LblConfig5
        '
        Me.LblConfig5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblConfig5.Enabled = False
        Me.LblConfig5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblConfig5.Location = New System.Drawing.Point(681, 41)
        Me.LblConfig5.Name = "LblConfig5"
        Me.LblConfig5.Size = New System.Drawing.Size(148, 20)
        Me.LblConfig5.TabIndex = 181
        Me.LblConfig5.Text = "Base de Dados"
        Me.LblConfig5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblConfig4
        '
        Me.LblConfig4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblConfig4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblConfig4.Location = New System.Drawing.Point(527, 41)
        Me.LblConfig4.Name = "LblConfig4"
        Me.LblConfig4.Size = New System.Drawing.Size(148, 20)
        Me.LblConfig4.TabIndex = 180
        Me.LblConfig4.Text = "Backup e Restauro"
        Me.LblConfig4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblConfig3
        '
        Me.LblConfig3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblConfig3.Enabled = False
        Me.LblConfig3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblConfig3.Location = New System.Drawing.Point(427, 41)
        Me.LblConfig3.Name = "LblConfig3"
        Me.LblConfig3.Size = New System.Drawing.Size(88, 20)
        Me.LblConfig3.TabIndex = 179
        Me.LblConfig3.Text = "Tarefas"
        Me.LblConfig3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblConfig2
        '
        Me.LblConfig2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblConfig2.Enabled = False
        Me.LblConfig2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblConfig2.Location = New System.Drawing.Point(327, 41)
        Me.LblConfig2.Name = "LblConfig2"
        Me.LblConfig2.Size = New System.Drawing.Size(88, 20)
        Me.LblConfig2.TabIndex = 178
        Me.LblConfig2.Text = "Favoritos"
        Me.LblConfig2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlBarraBotoes
        '
        Me.PnlBarraBotoes.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.PnlBarraBotoes.Location = New System.Drawing.Point(27, 61)
        Me.PnlBarraBotoes.Name = "PnlBarraBotoes"
        Me.PnlBarraBotoes.Size = New System.Drawing.Size(88, 4)
        Me.PnlBarraBotoes.TabIndex = 177
        Me.PnlBarraBotoes.Visible = False
        '
        'LblConfig1
        '
        Me.LblConfig1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblConfig1.Enabled = False
        Me.LblConfig1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblConfig1.Location = New System.Drawing.Point(227, 41)
        Me.LblConfig1.Name = "LblConfig1"
        Me.LblConfig1.Size = New System.Drawing.Size(88, 20)
        Me.LblConfig1.TabIndex = 176
        Me.LblConfig1.Text = "Preços"
        Me.LblConfig1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblConfig0
        '
        Me.LblConfig0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblConfig0.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblConfig0.Location = New System.Drawing.Point(127, 41)
        Me.LblConfig0.Name = "LblConfig0"
        Me.LblConfig0.Size = New System.Drawing.Size(88, 20)
        Me.LblConfig0.TabIndex = 175
        Me.LblConfig0.Text = "Utilizadores"
        Me.LblConfig0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblGeral
        '
        Me.LblGeral.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LblGeral.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblGeral.Location = New System.Drawing.Point(27, 41)
        Me.LblGeral.Name = "LblGeral"
        Me.LblGeral.Size = New System.Drawing.Size(88, 20)
        Me.LblGeral.TabIndex = 174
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
        Me.PnlMsg.Controls.Add(Me.ShapeContainer4)
        Me.PnlMsg.Location = New System.Drawing.Point(196, 200)
        Me.PnlMsg.Name = "PnlMsg"
        Me.PnlMsg.Size = New System.Drawing.Size(403, 188)
        Me.PnlMsg.TabIndex = 169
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
        Me.BtnSim.Image = My.Resources.Resources.red_eliminar_12x12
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
        'FrmConfPerfis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1200, 600)
        Me.Controls.Add(Me.PnlMsg)
        Me.Controls.Add(Me.PnlEsquerdo)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.PnlSuperiorBlack)
        Me.Controls.Add(Me.PnlSuperior)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmConfPerfis"
        Me.Text = "FrmConfPerfis"
        Me.PnlSuperiorBlack.ResumeLayout(False)
        CType(Me.PBCancel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEsquerdo.ResumeLayout(False)
        Me.PnlDireito.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        CType(Me.PBChkVerPrecoCusto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBChkAlterarDB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBChkImportarTabelas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBChkImportarDocs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBChkReceberDados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBChkEnviarDados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBChkSelectAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBChkCriarEditarPerfis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBChkCriarEditarUsers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBChkAlterarPrecos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBChkAlterarArtigos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBChkAlterarTaxas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBChkAlterarFamilias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBChkAlterarUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkAdmin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkNotAdmin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlSuperiorUsers.ResumeLayout(False)
        CType(Me.PBCancela, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGrava, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBAllEmpresas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEsqPrincipal.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        CType(Me.DGVPerfis, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.PBGravarBranco, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        CType(Me.PBDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBApagarPesquisa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBLupa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGravarVermelho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlSuperior.ResumeLayout(False)
        Me.PnlMsg.ResumeLayout(False)
        CType(Me.PBClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBNao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
