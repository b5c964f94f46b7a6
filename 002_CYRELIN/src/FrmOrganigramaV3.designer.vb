Partial Class FrmOrganigramaV3
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmOrganigramaV3))
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PnlSuperior = New System.Windows.Forms.Panel()
        Me.PBExisteLoja = New System.Windows.Forms.PictureBox()
        Me.PBDiagrama = New System.Windows.Forms.PictureBox()
        Me.PBLista = New System.Windows.Forms.PictureBox()
        Me.PBNExisteLoja = New System.Windows.Forms.PictureBox()
        Me.LblAddLoja = New System.Windows.Forms.Label()
        Me.LblDesignacaoLojas = New System.Windows.Forms.Label()
        Me.LblNomeSuperior = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSAddLoja = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlLoja = New System.Windows.Forms.Panel()
        Me.PBServidoresAdd = New System.Windows.Forms.PictureBox()
        Me.PBSeccoes = New System.Windows.Forms.PictureBox()
        Me.LblSemDepartamentos = New System.Windows.Forms.Label()
        Me.LblSemServidores = New System.Windows.Forms.Label()
        Me.LblTerminaisN = New System.Windows.Forms.Label()
        Me.LblTipoServidor = New System.Windows.Forms.Label()
        Me.PBDepImage = New System.Windows.Forms.PictureBox()
        Me.LblPorta = New System.Windows.Forms.Label()
        Me.LblIP = New System.Windows.Forms.Label()
        Me.LblNomeServer = New System.Windows.Forms.Label()
        Me.PBServers = New System.Windows.Forms.PictureBox()
        Me.LblServers = New System.Windows.Forms.Label()
        Me.DGVServersDep = New System.Windows.Forms.DataGridView()
        Me.TipoServidor = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoServidor2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Porta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Terminais = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vazio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LblLojas2 = New System.Windows.Forms.Label()
        Me.PnlSepara2 = New System.Windows.Forms.Panel()
        Me.PBEliminarBranco = New System.Windows.Forms.PictureBox()
        Me.PBEditarBranco = New System.Windows.Forms.PictureBox()
        Me.LblContadorDep = New System.Windows.Forms.Label()
        Me.PBLoja = New System.Windows.Forms.PictureBox()
        Me.PBDepartamentosBranco = New System.Windows.Forms.PictureBox()
        Me.PBLojaBranco = New System.Windows.Forms.PictureBox()
        Me.Lbldepartamentos = New System.Windows.Forms.Label()
        Me.DGVDepartamentos = New System.Windows.Forms.DataGridView()
        Me.Column4 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Cash_Desc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cash_IP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cash_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Vazio1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Vazio2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodEmpresa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Servidor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PBCima = New System.Windows.Forms.PictureBox()
        Me.PBBaixo = New System.Windows.Forms.PictureBox()
        Me.PBEliminar = New System.Windows.Forms.PictureBox()
        Me.PBEditar = New System.Windows.Forms.PictureBox()
        Me.PBDepartamentos = New System.Windows.Forms.PictureBox()
        Me.PnlSepara = New System.Windows.Forms.Panel()
        Me.PBEliminarLojas = New System.Windows.Forms.PictureBox()
        Me.LblNome = New System.Windows.Forms.Label()
        Me.LblNLoja1 = New System.Windows.Forms.Label()
        Me.LblAno2 = New System.Windows.Forms.Label()
        Me.LblCodigo2 = New System.Windows.Forms.Label()
        Me.LblIpLoja2 = New System.Windows.Forms.Label()
        Me.LblNomeResponsavel = New System.Windows.Forms.Label()
        Me.LblAno1 = New System.Windows.Forms.Label()
        Me.LblCodigo1 = New System.Windows.Forms.Label()
        Me.LblIPLoja1 = New System.Windows.Forms.Label()
        Me.LblResponsavel = New System.Windows.Forms.Label()
        Me.LblLocalizacao2 = New System.Windows.Forms.Label()
        Me.LblLocalizacao1 = New System.Windows.Forms.Label()
        Me.LblNLoja = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSVerPrincipal = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSVer3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSVer2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSVer1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TTInfo = New System.Windows.Forms.ToolTip(Me.components)
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn3 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn4 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn5 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.PnlSuperior.SuspendLayout()
        CType(Me.PBExisteLoja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBDiagrama, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBLista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBNExisteLoja, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlLoja.SuspendLayout()
        CType(Me.PBServidoresAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBSeccoes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBDepImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBServers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVServersDep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEliminarBranco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEditarBranco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBLoja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBDepartamentosBranco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBLojaBranco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVDepartamentos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBCima, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBaixo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEditar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBDepartamentos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEliminarLojas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PnlSuperior
        '
        Me.PnlSuperior.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.PnlSuperior.Controls.Add(Me.PBExisteLoja)
        Me.PnlSuperior.Controls.Add(Me.PBDiagrama)
        Me.PnlSuperior.Controls.Add(Me.PBLista)
        Me.PnlSuperior.Controls.Add(Me.PBNExisteLoja)
        Me.PnlSuperior.Controls.Add(Me.LblAddLoja)
        Me.PnlSuperior.Controls.Add(Me.LblDesignacaoLojas)
        Me.PnlSuperior.Controls.Add(Me.LblNomeSuperior)
        Me.PnlSuperior.Controls.Add(Me.ShapeContainer1)
        Me.PnlSuperior.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperior.Location = New System.Drawing.Point(0, 0)
        Me.PnlSuperior.Name = "PnlSuperior"
        Me.PnlSuperior.Size = New System.Drawing.Size(1200, 60)
        Me.PnlSuperior.TabIndex = 189
        '
        'PBExisteLoja
        '
        Me.PBExisteLoja.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBExisteLoja.BackColor = System.Drawing.Color.White
        Me.PBExisteLoja.Image = My.Resources.Resources.loja_16x16_Red
        Me.PBExisteLoja.Location = New System.Drawing.Point(1041, 16)
        Me.PBExisteLoja.Name = "PBExisteLoja"
        Me.PBExisteLoja.Size = New System.Drawing.Size(30, 27)
        Me.PBExisteLoja.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBExisteLoja.TabIndex = 177
        Me.PBExisteLoja.TabStop = False
        Me.PBExisteLoja.Visible = False
        '
        'PBDiagrama
        '
        Me.PBDiagrama.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBDiagrama.BackColor = System.Drawing.Color.Transparent
        Me.PBDiagrama.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDiagrama.Image = My.Resources.Resources.diagrama_16x16_Grey
        Me.PBDiagrama.Location = New System.Drawing.Point(857, 17)
        Me.PBDiagrama.Name = "PBDiagrama"
        Me.PBDiagrama.Size = New System.Drawing.Size(30, 27)
        Me.PBDiagrama.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDiagrama.TabIndex = 176
        Me.PBDiagrama.TabStop = False
        Me.PBDiagrama.Visible = False
        '
        'PBLista
        '
        Me.PBLista.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBLista.BackColor = System.Drawing.Color.Transparent
        Me.PBLista.Image = My.Resources.Resources.listagem_16x16
        Me.PBLista.Location = New System.Drawing.Point(823, 17)
        Me.PBLista.Name = "PBLista"
        Me.PBLista.Size = New System.Drawing.Size(30, 27)
        Me.PBLista.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBLista.TabIndex = 175
        Me.PBLista.TabStop = False
        Me.PBLista.Visible = False
        '
        'PBNExisteLoja
        '
        Me.PBNExisteLoja.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBNExisteLoja.BackColor = System.Drawing.Color.White
        Me.PBNExisteLoja.Image = My.Resources.Resources.adicionar_loja_16x16
        Me.PBNExisteLoja.Location = New System.Drawing.Point(1041, 16)
        Me.PBNExisteLoja.Name = "PBNExisteLoja"
        Me.PBNExisteLoja.Size = New System.Drawing.Size(30, 27)
        Me.PBNExisteLoja.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBNExisteLoja.TabIndex = 174
        Me.PBNExisteLoja.TabStop = False
        '
        'LblAddLoja
        '
        Me.LblAddLoja.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblAddLoja.BackColor = System.Drawing.Color.White
        Me.LblAddLoja.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblAddLoja.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAddLoja.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LblAddLoja.Location = New System.Drawing.Point(1075, 18)
        Me.LblAddLoja.Name = "LblAddLoja"
        Me.LblAddLoja.Size = New System.Drawing.Size(90, 22)
        Me.LblAddLoja.TabIndex = 93
        Me.LblAddLoja.Text = "Adicionar Loja"
        Me.LblAddLoja.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDesignacaoLojas
        '
        Me.LblDesignacaoLojas.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.LblDesignacaoLojas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDesignacaoLojas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LblDesignacaoLojas.Location = New System.Drawing.Point(12, 34)
        Me.LblDesignacaoLojas.Name = "LblDesignacaoLojas"
        Me.LblDesignacaoLojas.Size = New System.Drawing.Size(67, 22)
        Me.LblDesignacaoLojas.TabIndex = 91
        Me.LblDesignacaoLojas.Text = "Lojas"
        Me.LblDesignacaoLojas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblNomeSuperior
        '
        Me.LblNomeSuperior.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.LblNomeSuperior.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomeSuperior.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LblNomeSuperior.Location = New System.Drawing.Point(11, 12)
        Me.LblNomeSuperior.Name = "LblNomeSuperior"
        Me.LblNomeSuperior.Size = New System.Drawing.Size(602, 22)
        Me.LblNomeSuperior.TabIndex = 90
        Me.LblNomeSuperior.Text = "ORGANIGRAMA DA EMPRESA"
        Me.LblNomeSuperior.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSAddLoja})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1200, 60)
        Me.ShapeContainer1.TabIndex = 179
        Me.ShapeContainer1.TabStop = False
        '
        'RSAddLoja
        '
        Me.RSAddLoja.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSAddLoja.BackColor = System.Drawing.Color.White
        Me.RSAddLoja.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSAddLoja.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.RSAddLoja.CornerRadius = 5
        Me.RSAddLoja.Location = New System.Drawing.Point(1035, 13)
        Me.RSAddLoja.Name = "RSAddLoja"
        Me.RSAddLoja.Size = New System.Drawing.Size(138, 33)
        '
        'PnlLoja
        '
        Me.PnlLoja.BackColor = System.Drawing.Color.White
        Me.PnlLoja.Controls.Add(Me.PBServidoresAdd)
        Me.PnlLoja.Controls.Add(Me.PBSeccoes)
        Me.PnlLoja.Controls.Add(Me.LblSemDepartamentos)
        Me.PnlLoja.Controls.Add(Me.LblSemServidores)
        Me.PnlLoja.Controls.Add(Me.LblTerminaisN)
        Me.PnlLoja.Controls.Add(Me.LblTipoServidor)
        Me.PnlLoja.Controls.Add(Me.PBDepImage)
        Me.PnlLoja.Controls.Add(Me.LblPorta)
        Me.PnlLoja.Controls.Add(Me.LblIP)
        Me.PnlLoja.Controls.Add(Me.LblNomeServer)
        Me.PnlLoja.Controls.Add(Me.PBServers)
        Me.PnlLoja.Controls.Add(Me.LblServers)
        Me.PnlLoja.Controls.Add(Me.DGVServersDep)
        Me.PnlLoja.Controls.Add(Me.LblLojas2)
        Me.PnlLoja.Controls.Add(Me.PnlSepara2)
        Me.PnlLoja.Controls.Add(Me.PBEliminarBranco)
        Me.PnlLoja.Controls.Add(Me.PBEditarBranco)
        Me.PnlLoja.Controls.Add(Me.LblContadorDep)
        Me.PnlLoja.Controls.Add(Me.PBLoja)
        Me.PnlLoja.Controls.Add(Me.PBDepartamentosBranco)
        Me.PnlLoja.Controls.Add(Me.PBLojaBranco)
        Me.PnlLoja.Controls.Add(Me.Lbldepartamentos)
        Me.PnlLoja.Controls.Add(Me.DGVDepartamentos)
        Me.PnlLoja.Controls.Add(Me.PBCima)
        Me.PnlLoja.Controls.Add(Me.PBBaixo)
        Me.PnlLoja.Controls.Add(Me.PBEliminar)
        Me.PnlLoja.Controls.Add(Me.PBEditar)
        Me.PnlLoja.Controls.Add(Me.PBDepartamentos)
        Me.PnlLoja.Controls.Add(Me.PnlSepara)
        Me.PnlLoja.Controls.Add(Me.PBEliminarLojas)
        Me.PnlLoja.Controls.Add(Me.LblNome)
        Me.PnlLoja.Controls.Add(Me.LblNLoja1)
        Me.PnlLoja.Controls.Add(Me.LblAno2)
        Me.PnlLoja.Controls.Add(Me.LblCodigo2)
        Me.PnlLoja.Controls.Add(Me.LblIpLoja2)
        Me.PnlLoja.Controls.Add(Me.LblNomeResponsavel)
        Me.PnlLoja.Controls.Add(Me.LblAno1)
        Me.PnlLoja.Controls.Add(Me.LblCodigo1)
        Me.PnlLoja.Controls.Add(Me.LblIPLoja1)
        Me.PnlLoja.Controls.Add(Me.LblResponsavel)
        Me.PnlLoja.Controls.Add(Me.LblLocalizacao2)
        Me.PnlLoja.Controls.Add(Me.LblLocalizacao1)
        Me.PnlLoja.Controls.Add(Me.LblNLoja)
        Me.PnlLoja.Controls.Add(Me.ShapeContainer2)
        Me.PnlLoja.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlLoja.Location = New System.Drawing.Point(0, 60)
        Me.PnlLoja.Name = "PnlLoja"
        Me.PnlLoja.Size = New System.Drawing.Size(1200, 540)
        Me.PnlLoja.TabIndex = 191
        '
        'PBServidoresAdd
        '
        Me.PBServidoresAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBServidoresAdd.BackColor = System.Drawing.Color.White
        Me.PBServidoresAdd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBServidoresAdd.Image = My.Resources.Resources.adicionar_servidor_1_16x16
        Me.PBServidoresAdd.Location = New System.Drawing.Point(965, 79)
        Me.PBServidoresAdd.Name = "PBServidoresAdd"
        Me.PBServidoresAdd.Size = New System.Drawing.Size(23, 22)
        Me.PBServidoresAdd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBServidoresAdd.TabIndex = 228
        Me.PBServidoresAdd.TabStop = False
        '
        'PBSeccoes
        '
        Me.PBSeccoes.BackColor = System.Drawing.Color.White
        Me.PBSeccoes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBSeccoes.Image = My.Resources.Resources.adicionar_dep_16x16_Red_Grey
        Me.PBSeccoes.Location = New System.Drawing.Point(453, 83)
        Me.PBSeccoes.Name = "PBSeccoes"
        Me.PBSeccoes.Size = New System.Drawing.Size(23, 22)
        Me.PBSeccoes.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBSeccoes.TabIndex = 227
        Me.PBSeccoes.TabStop = False
        '
        'LblSemDepartamentos
        '
        Me.LblSemDepartamentos.BackColor = System.Drawing.Color.White
        Me.LblSemDepartamentos.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSemDepartamentos.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LblSemDepartamentos.Location = New System.Drawing.Point(33, 114)
        Me.LblSemDepartamentos.Name = "LblSemDepartamentos"
        Me.LblSemDepartamentos.Size = New System.Drawing.Size(470, 75)
        Me.LblSemDepartamentos.TabIndex = 226
        Me.LblSemDepartamentos.Text = "Não existem departamentos"
        Me.LblSemDepartamentos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblSemDepartamentos.Visible = False
        '
        'LblSemServidores
        '
        Me.LblSemServidores.BackColor = System.Drawing.Color.White
        Me.LblSemServidores.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSemServidores.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LblSemServidores.Location = New System.Drawing.Point(509, 114)
        Me.LblSemServidores.Name = "LblSemServidores"
        Me.LblSemServidores.Size = New System.Drawing.Size(524, 75)
        Me.LblSemServidores.TabIndex = 225
        Me.LblSemServidores.Text = "Não existem servidores"
        Me.LblSemServidores.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblSemServidores.Visible = False
        '
        'LblTerminaisN
        '
        Me.LblTerminaisN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTerminaisN.Location = New System.Drawing.Point(952, 114)
        Me.LblTerminaisN.Name = "LblTerminaisN"
        Me.LblTerminaisN.Size = New System.Drawing.Size(77, 15)
        Me.LblTerminaisN.TabIndex = 224
        Me.LblTerminaisN.Text = "Nº Terminais"
        Me.LblTerminaisN.Visible = False
        '
        'LblTipoServidor
        '
        Me.LblTipoServidor.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTipoServidor.Location = New System.Drawing.Point(509, 114)
        Me.LblTipoServidor.Name = "LblTipoServidor"
        Me.LblTipoServidor.Size = New System.Drawing.Size(164, 15)
        Me.LblTipoServidor.TabIndex = 218
        Me.LblTipoServidor.Text = "Tipo Servidor"
        Me.LblTipoServidor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblTipoServidor.Visible = False
        '
        'PBDepImage
        '
        Me.PBDepImage.BackColor = System.Drawing.Color.White
        Me.PBDepImage.Image = My.Resources.Resources.departamento_16x16_Branco
        Me.PBDepImage.Location = New System.Drawing.Point(42, 79)
        Me.PBDepImage.Name = "PBDepImage"
        Me.PBDepImage.Size = New System.Drawing.Size(30, 26)
        Me.PBDepImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDepImage.TabIndex = 223
        Me.PBDepImage.TabStop = False
        Me.PBDepImage.Visible = False
        '
        'LblPorta
        '
        Me.LblPorta.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPorta.Location = New System.Drawing.Point(887, 114)
        Me.LblPorta.Name = "LblPorta"
        Me.LblPorta.Size = New System.Drawing.Size(35, 15)
        Me.LblPorta.TabIndex = 221
        Me.LblPorta.Text = "Porta"
        Me.LblPorta.Visible = False
        '
        'LblIP
        '
        Me.LblIP.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIP.Location = New System.Drawing.Point(799, 114)
        Me.LblIP.Name = "LblIP"
        Me.LblIP.Size = New System.Drawing.Size(17, 15)
        Me.LblIP.TabIndex = 220
        Me.LblIP.Text = "IP"
        Me.LblIP.Visible = False
        '
        'LblNomeServer
        '
        Me.LblNomeServer.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomeServer.Location = New System.Drawing.Point(691, 114)
        Me.LblNomeServer.Name = "LblNomeServer"
        Me.LblNomeServer.Size = New System.Drawing.Size(40, 15)
        Me.LblNomeServer.TabIndex = 219
        Me.LblNomeServer.Text = "Nome"
        Me.LblNomeServer.Visible = False
        '
        'PBServers
        '
        Me.PBServers.BackColor = System.Drawing.Color.White
        Me.PBServers.Image = My.Resources.Resources.Servidor_16x16
        Me.PBServers.Location = New System.Drawing.Point(509, 79)
        Me.PBServers.Name = "PBServers"
        Me.PBServers.Size = New System.Drawing.Size(30, 26)
        Me.PBServers.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBServers.TabIndex = 217
        Me.PBServers.TabStop = False
        Me.PBServers.Visible = False
        '
        'LblServers
        '
        Me.LblServers.BackColor = System.Drawing.Color.White
        Me.LblServers.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblServers.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LblServers.Location = New System.Drawing.Point(540, 81)
        Me.LblServers.Name = "LblServers"
        Me.LblServers.Size = New System.Drawing.Size(73, 22)
        Me.LblServers.TabIndex = 216
        Me.LblServers.Text = "Servidores"
        Me.LblServers.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblServers.Visible = False
        '
        'DGVServersDep
        '
        Me.DGVServersDep.AllowUserToAddRows = False
        Me.DGVServersDep.AllowUserToDeleteRows = False
        Me.DGVServersDep.AllowUserToResizeColumns = False
        Me.DGVServersDep.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.DGVServersDep.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGVServersDep.BackgroundColor = System.Drawing.Color.White
        Me.DGVServersDep.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVServersDep.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVServersDep.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGVServersDep.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVServersDep.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TipoServidor, Me.Column6, Me.TipoServidor2, Me.Nome, Me.IP, Me.Porta, Me.Column7, Me.Terminais, Me.Vazio})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVServersDep.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGVServersDep.GridColor = System.Drawing.Color.White
        Me.DGVServersDep.Location = New System.Drawing.Point(509, 134)
        Me.DGVServersDep.Name = "DGVServersDep"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVServersDep.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DGVServersDep.RowHeadersVisible = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.DGVServersDep.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DGVServersDep.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DGVServersDep.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVServersDep.Size = New System.Drawing.Size(520, 113)
        Me.DGVServersDep.TabIndex = 215
        '
        'TipoServidor
        '
        Me.TipoServidor.DataPropertyName = "TipoServidor"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.NullValue = CType(resources.GetObject("DataGridViewCellStyle15.NullValue"), Object)
        Me.TipoServidor.DefaultCellStyle = DataGridViewCellStyle6
        Me.TipoServidor.FillWeight = 129.6606!
        Me.TipoServidor.HeaderText = "TipoServidor"
        Me.TipoServidor.Image = My.Resources.Resources.Balanca_Servidor_16x16_Preto
        Me.TipoServidor.Name = "TipoServidor"
        Me.TipoServidor.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TipoServidor.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.TipoServidor.Width = 80
        '
        'Column6
        '
        Me.Column6.FillWeight = 50.83399!
        Me.Column6.HeaderText = "Column6"
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 5
        '
        'TipoServidor2
        '
        Me.TipoServidor2.FillWeight = 114.521!
        Me.TipoServidor2.HeaderText = "TipoServidor2"
        Me.TipoServidor2.Name = "TipoServidor2"
        Me.TipoServidor2.Width = 80
        '
        'Nome
        '
        Me.Nome.DataPropertyName = "Nome"
        Me.Nome.FillWeight = 114.521!
        Me.Nome.HeaderText = "Nome"
        Me.Nome.Name = "Nome"
        '
        'IP
        '
        Me.IP.DataPropertyName = "IP"
        Me.IP.FillWeight = 114.521!
        Me.IP.HeaderText = "IP"
        Me.IP.Name = "IP"
        '
        'Porta
        '
        Me.Porta.DataPropertyName = "Porta"
        Me.Porta.FillWeight = 114.521!
        Me.Porta.HeaderText = "Porta"
        Me.Porta.Name = "Porta"
        Me.Porta.Width = 50
        '
        'Column7
        '
        Me.Column7.HeaderText = "Column7"
        Me.Column7.Name = "Column7"
        Me.Column7.Width = 5
        '
        'Terminais
        '
        Me.Terminais.HeaderText = "Terminais"
        Me.Terminais.Name = "Terminais"
        Me.Terminais.Width = 20
        '
        'Vazio
        '
        Me.Vazio.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Vazio.HeaderText = "Vazio"
        Me.Vazio.Name = "Vazio"
        '
        'LblLojas2
        '
        Me.LblLojas2.BackColor = System.Drawing.Color.White
        Me.LblLojas2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLojas2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LblLojas2.Location = New System.Drawing.Point(2, 4)
        Me.LblLojas2.Name = "LblLojas2"
        Me.LblLojas2.Size = New System.Drawing.Size(63, 22)
        Me.LblLojas2.TabIndex = 192
        Me.LblLojas2.Text = "Lojas"
        Me.LblLojas2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblLojas2.Visible = False
        '
        'PnlSepara2
        '
        Me.PnlSepara2.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.PnlSepara2.Location = New System.Drawing.Point(-7, 75)
        Me.PnlSepara2.Name = "PnlSepara2"
        Me.PnlSepara2.Size = New System.Drawing.Size(2000, 5)
        Me.PnlSepara2.TabIndex = 213
        '
        'PBEliminarBranco
        '
        Me.PBEliminarBranco.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBEliminarBranco.BackColor = System.Drawing.Color.White
        Me.PBEliminarBranco.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBEliminarBranco.Image = My.Resources.Resources.eliminar_16x16_Branco
        Me.PBEliminarBranco.Location = New System.Drawing.Point(1039, 45)
        Me.PBEliminarBranco.Name = "PBEliminarBranco"
        Me.PBEliminarBranco.Size = New System.Drawing.Size(23, 22)
        Me.PBEliminarBranco.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBEliminarBranco.TabIndex = 212
        Me.PBEliminarBranco.TabStop = False
        Me.PBEliminarBranco.Visible = False
        '
        'PBEditarBranco
        '
        Me.PBEditarBranco.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBEditarBranco.BackColor = System.Drawing.Color.White
        Me.PBEditarBranco.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBEditarBranco.Image = My.Resources.Resources.editar_16x16_Branco
        Me.PBEditarBranco.Location = New System.Drawing.Point(1006, 45)
        Me.PBEditarBranco.Name = "PBEditarBranco"
        Me.PBEditarBranco.Size = New System.Drawing.Size(23, 22)
        Me.PBEditarBranco.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBEditarBranco.TabIndex = 211
        Me.PBEditarBranco.TabStop = False
        Me.PBEditarBranco.Visible = False
        '
        'LblContadorDep
        '
        Me.LblContadorDep.BackColor = System.Drawing.Color.White
        Me.LblContadorDep.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblContadorDep.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LblContadorDep.Location = New System.Drawing.Point(35, 294)
        Me.LblContadorDep.Name = "LblContadorDep"
        Me.LblContadorDep.Size = New System.Drawing.Size(504, 21)
        Me.LblContadorDep.TabIndex = 207
        Me.LblContadorDep.Text = "Lojas"
        Me.LblContadorDep.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblContadorDep.Visible = False
        '
        'PBLoja
        '
        Me.PBLoja.BackColor = System.Drawing.Color.White
        Me.PBLoja.Image = My.Resources.Resources.loja_16x16_Red
        Me.PBLoja.Location = New System.Drawing.Point(16, 42)
        Me.PBLoja.Name = "PBLoja"
        Me.PBLoja.Size = New System.Drawing.Size(30, 26)
        Me.PBLoja.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBLoja.TabIndex = 173
        Me.PBLoja.TabStop = False
        '
        'PBDepartamentosBranco
        '
        Me.PBDepartamentosBranco.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBDepartamentosBranco.BackColor = System.Drawing.Color.White
        Me.PBDepartamentosBranco.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDepartamentosBranco.Image = My.Resources.Resources.adicionar_dep_16x16
        Me.PBDepartamentosBranco.Location = New System.Drawing.Point(973, 45)
        Me.PBDepartamentosBranco.Name = "PBDepartamentosBranco"
        Me.PBDepartamentosBranco.Size = New System.Drawing.Size(23, 22)
        Me.PBDepartamentosBranco.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDepartamentosBranco.TabIndex = 210
        Me.PBDepartamentosBranco.TabStop = False
        Me.PBDepartamentosBranco.Visible = False
        '
        'PBLojaBranco
        '
        Me.PBLojaBranco.BackColor = System.Drawing.Color.White
        Me.PBLojaBranco.Image = My.Resources.Resources.loja_16x16_Branco
        Me.PBLojaBranco.Location = New System.Drawing.Point(16, 42)
        Me.PBLojaBranco.Name = "PBLojaBranco"
        Me.PBLojaBranco.Size = New System.Drawing.Size(30, 27)
        Me.PBLojaBranco.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBLojaBranco.TabIndex = 209
        Me.PBLojaBranco.TabStop = False
        '
        'Lbldepartamentos
        '
        Me.Lbldepartamentos.BackColor = System.Drawing.Color.White
        Me.Lbldepartamentos.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbldepartamentos.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Lbldepartamentos.Location = New System.Drawing.Point(82, 83)
        Me.Lbldepartamentos.Name = "Lbldepartamentos"
        Me.Lbldepartamentos.Size = New System.Drawing.Size(168, 18)
        Me.Lbldepartamentos.TabIndex = 208
        Me.Lbldepartamentos.Text = "Departamentos"
        Me.Lbldepartamentos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbldepartamentos.Visible = False
        '
        'DGVDepartamentos
        '
        Me.DGVDepartamentos.AllowUserToAddRows = False
        Me.DGVDepartamentos.AllowUserToDeleteRows = False
        Me.DGVDepartamentos.AllowUserToResizeColumns = False
        Me.DGVDepartamentos.AllowUserToResizeRows = False
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.DGVDepartamentos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DGVDepartamentos.BackgroundColor = System.Drawing.Color.White
        Me.DGVDepartamentos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVDepartamentos.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVDepartamentos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DGVDepartamentos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVDepartamentos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column4, Me.Cash_Desc, Me.Cash_IP, Me.Cash_ID, Me.Column1, Me.Vazio1, Me.Column2, Me.Vazio2, Me.Column3, Me.Column5, Me.CodEmpresa, Me.Servidor, Me.ID})
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVDepartamentos.DefaultCellStyle = DataGridViewCellStyle9
        Me.DGVDepartamentos.GridColor = System.Drawing.Color.White
        Me.DGVDepartamentos.Location = New System.Drawing.Point(40, 134)
        Me.DGVDepartamentos.Name = "DGVDepartamentos"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVDepartamentos.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.DGVDepartamentos.RowHeadersVisible = False
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle11.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.DGVDepartamentos.RowsDefaultCellStyle = DataGridViewCellStyle11
        Me.DGVDepartamentos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVDepartamentos.Size = New System.Drawing.Size(460, 75)
        Me.DGVDepartamentos.TabIndex = 205
        Me.DGVDepartamentos.Visible = False
        '
        'Column4
        '
        Me.Column4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column4.FillWeight = 68.16651!
        Me.Column4.HeaderText = "Column4"
        Me.Column4.Image = My.Resources.Resources.departamento_16x16_Branco
        Me.Column4.Name = "Column4"
        Me.Column4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Cash_Desc
        '
        Me.Cash_Desc.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Cash_Desc.DataPropertyName = "Cash_Desc"
        Me.Cash_Desc.FillWeight = 545.8635!
        Me.Cash_Desc.HeaderText = "Cash_Desc"
        Me.Cash_Desc.Name = "Cash_Desc"
        '
        'Cash_IP
        '
        Me.Cash_IP.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Cash_IP.DataPropertyName = "Cash_IP"
        Me.Cash_IP.HeaderText = "Cash_IP"
        Me.Cash_IP.Name = "Cash_IP"
        Me.Cash_IP.Visible = False
        '
        'Cash_ID
        '
        Me.Cash_ID.DataPropertyName = "Cash_ID"
        Me.Cash_ID.FillWeight = 4.746472!
        Me.Cash_ID.HeaderText = "Cash_ID"
        Me.Cash_ID.Name = "Cash_ID"
        Me.Cash_ID.Visible = False
        Me.Cash_ID.Width = 5
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column1.FillWeight = 71.02835!
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Image = My.Resources.Resources.adicionar_servidor_1_16x16
        Me.Column1.Name = "Column1"
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column1.Visible = False
        '
        'Vazio1
        '
        Me.Vazio1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Vazio1.FillWeight = 17.38412!
        Me.Vazio1.HeaderText = "Vazio1"
        Me.Vazio1.Name = "Vazio1"
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column2.FillWeight = 72.1432!
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Image = My.Resources.Resources.editar_16x16_Dark
        Me.Column2.Name = "Column2"
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Vazio2
        '
        Me.Vazio2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Vazio2.FillWeight = 17.04403!
        Me.Vazio2.HeaderText = "Vazio2"
        Me.Vazio2.Name = "Vazio2"
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column3.FillWeight = 73.36844!
        Me.Column3.HeaderText = "Column3"
        Me.Column3.Image = My.Resources.Resources.eliminar_16x16_Dark
        Me.Column3.Name = "Column3"
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column5
        '
        Me.Column5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column5.FillWeight = 30.25534!
        Me.Column5.HeaderText = "Column5"
        Me.Column5.Name = "Column5"
        '
        'CodEmpresa
        '
        Me.CodEmpresa.DataPropertyName = "CodEmpresa"
        Me.CodEmpresa.HeaderText = "CodEmpresa"
        Me.CodEmpresa.Name = "CodEmpresa"
        Me.CodEmpresa.Visible = False
        Me.CodEmpresa.Width = 40
        '
        'Servidor
        '
        Me.Servidor.DataPropertyName = "Servidor"
        Me.Servidor.HeaderText = "Servidor"
        Me.Servidor.Name = "Servidor"
        Me.Servidor.Visible = False
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.Visible = False
        '
        'PBCima
        '
        Me.PBCima.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBCima.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.PBCima.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBCima.Image = My.Resources.Resources.cima_12x12
        Me.PBCima.Location = New System.Drawing.Point(1087, 45)
        Me.PBCima.Name = "PBCima"
        Me.PBCima.Size = New System.Drawing.Size(23, 22)
        Me.PBCima.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBCima.TabIndex = 204
        Me.PBCima.TabStop = False
        Me.PBCima.Visible = False
        '
        'PBBaixo
        '
        Me.PBBaixo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBBaixo.BackColor = System.Drawing.Color.White
        Me.PBBaixo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBBaixo.Image = My.Resources.Resources.baixo_12x12_Red
        Me.PBBaixo.Location = New System.Drawing.Point(1087, 45)
        Me.PBBaixo.Name = "PBBaixo"
        Me.PBBaixo.Size = New System.Drawing.Size(23, 22)
        Me.PBBaixo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBBaixo.TabIndex = 202
        Me.PBBaixo.TabStop = False
        '
        'PBEliminar
        '
        Me.PBEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBEliminar.BackColor = System.Drawing.Color.Transparent
        Me.PBEliminar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBEliminar.Image = My.Resources.Resources.eliminar_16x16_Dark
        Me.PBEliminar.Location = New System.Drawing.Point(1039, 45)
        Me.PBEliminar.Name = "PBEliminar"
        Me.PBEliminar.Size = New System.Drawing.Size(23, 22)
        Me.PBEliminar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBEliminar.TabIndex = 201
        Me.PBEliminar.TabStop = False
        '
        'PBEditar
        '
        Me.PBEditar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBEditar.BackColor = System.Drawing.Color.White
        Me.PBEditar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBEditar.Image = My.Resources.Resources.editar_16x16_Dark
        Me.PBEditar.Location = New System.Drawing.Point(1006, 45)
        Me.PBEditar.Name = "PBEditar"
        Me.PBEditar.Size = New System.Drawing.Size(23, 22)
        Me.PBEditar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBEditar.TabIndex = 199
        Me.PBEditar.TabStop = False
        '
        'PBDepartamentos
        '
        Me.PBDepartamentos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBDepartamentos.BackColor = System.Drawing.Color.White
        Me.PBDepartamentos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDepartamentos.Image = My.Resources.Resources.adicionar_dep_16x16_Red_Grey
        Me.PBDepartamentos.Location = New System.Drawing.Point(973, 45)
        Me.PBDepartamentos.Name = "PBDepartamentos"
        Me.PBDepartamentos.Size = New System.Drawing.Size(23, 22)
        Me.PBDepartamentos.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDepartamentos.TabIndex = 197
        Me.PBDepartamentos.TabStop = False
        '
        'PnlSepara
        '
        Me.PnlSepara.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.PnlSepara.Location = New System.Drawing.Point(-7, 30)
        Me.PnlSepara.Name = "PnlSepara"
        Me.PnlSepara.Size = New System.Drawing.Size(2000, 5)
        Me.PnlSepara.TabIndex = 196
        '
        'PBEliminarLojas
        '
        Me.PBEliminarLojas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBEliminarLojas.BackColor = System.Drawing.Color.White
        Me.PBEliminarLojas.Image = My.Resources.Resources.eliminar_todos_16x16
        Me.PBEliminarLojas.Location = New System.Drawing.Point(1046, 4)
        Me.PBEliminarLojas.Name = "PBEliminarLojas"
        Me.PBEliminarLojas.Size = New System.Drawing.Size(23, 22)
        Me.PBEliminarLojas.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBEliminarLojas.TabIndex = 195
        Me.PBEliminarLojas.TabStop = False
        Me.PBEliminarLojas.Visible = False
        '
        'LblNome
        '
        Me.LblNome.BackColor = System.Drawing.Color.White
        Me.LblNome.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNome.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LblNome.Location = New System.Drawing.Point(64, 4)
        Me.LblNome.Name = "LblNome"
        Me.LblNome.Size = New System.Drawing.Size(175, 22)
        Me.LblNome.TabIndex = 194
        Me.LblNome.Text = "Nome"
        Me.LblNome.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblNome.Visible = False
        '
        'LblNLoja1
        '
        Me.LblNLoja1.BackColor = System.Drawing.Color.White
        Me.LblNLoja1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNLoja1.Location = New System.Drawing.Point(52, 41)
        Me.LblNLoja1.Name = "LblNLoja1"
        Me.LblNLoja1.Size = New System.Drawing.Size(190, 28)
        Me.LblNLoja1.TabIndex = 193
        Me.LblNLoja1.Text = "LOJA 01"
        Me.LblNLoja1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblNLoja1.Visible = False
        '
        'LblAno2
        '
        Me.LblAno2.BackColor = System.Drawing.Color.White
        Me.LblAno2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAno2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LblAno2.Location = New System.Drawing.Point(764, 41)
        Me.LblAno2.Name = "LblAno2"
        Me.LblAno2.Size = New System.Drawing.Size(123, 28)
        Me.LblAno2.TabIndex = 188
        Me.LblAno2.Text = "Ano"
        Me.LblAno2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblAno2.Visible = False
        '
        'LblCodigo2
        '
        Me.LblCodigo2.BackColor = System.Drawing.Color.White
        Me.LblCodigo2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LblCodigo2.Location = New System.Drawing.Point(635, 41)
        Me.LblCodigo2.Name = "LblCodigo2"
        Me.LblCodigo2.Size = New System.Drawing.Size(123, 28)
        Me.LblCodigo2.TabIndex = 187
        Me.LblCodigo2.Text = "Código"
        Me.LblCodigo2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblCodigo2.Visible = False
        '
        'LblIpLoja2
        '
        Me.LblIpLoja2.BackColor = System.Drawing.Color.White
        Me.LblIpLoja2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIpLoja2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LblIpLoja2.Location = New System.Drawing.Point(506, 41)
        Me.LblIpLoja2.Name = "LblIpLoja2"
        Me.LblIpLoja2.Size = New System.Drawing.Size(123, 28)
        Me.LblIpLoja2.TabIndex = 186
        Me.LblIpLoja2.Text = "IP da Loja"
        Me.LblIpLoja2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblIpLoja2.Visible = False
        '
        'LblNomeResponsavel
        '
        Me.LblNomeResponsavel.BackColor = System.Drawing.Color.White
        Me.LblNomeResponsavel.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomeResponsavel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LblNomeResponsavel.Location = New System.Drawing.Point(377, 41)
        Me.LblNomeResponsavel.Name = "LblNomeResponsavel"
        Me.LblNomeResponsavel.Size = New System.Drawing.Size(123, 28)
        Me.LblNomeResponsavel.TabIndex = 185
        Me.LblNomeResponsavel.Text = "Responsável"
        Me.LblNomeResponsavel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblNomeResponsavel.Visible = False
        '
        'LblAno1
        '
        Me.LblAno1.BackColor = System.Drawing.Color.White
        Me.LblAno1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAno1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LblAno1.Location = New System.Drawing.Point(764, 4)
        Me.LblAno1.Name = "LblAno1"
        Me.LblAno1.Size = New System.Drawing.Size(123, 22)
        Me.LblAno1.TabIndex = 182
        Me.LblAno1.Text = "Ano"
        Me.LblAno1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblAno1.Visible = False
        '
        'LblCodigo1
        '
        Me.LblCodigo1.BackColor = System.Drawing.Color.White
        Me.LblCodigo1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LblCodigo1.Location = New System.Drawing.Point(635, 4)
        Me.LblCodigo1.Name = "LblCodigo1"
        Me.LblCodigo1.Size = New System.Drawing.Size(123, 22)
        Me.LblCodigo1.TabIndex = 181
        Me.LblCodigo1.Text = "Código"
        Me.LblCodigo1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblCodigo1.Visible = False
        '
        'LblIPLoja1
        '
        Me.LblIPLoja1.BackColor = System.Drawing.Color.White
        Me.LblIPLoja1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIPLoja1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LblIPLoja1.Location = New System.Drawing.Point(506, 4)
        Me.LblIPLoja1.Name = "LblIPLoja1"
        Me.LblIPLoja1.Size = New System.Drawing.Size(123, 22)
        Me.LblIPLoja1.TabIndex = 180
        Me.LblIPLoja1.Text = "IP da Loja"
        Me.LblIPLoja1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblIPLoja1.Visible = False
        '
        'LblResponsavel
        '
        Me.LblResponsavel.BackColor = System.Drawing.Color.White
        Me.LblResponsavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblResponsavel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LblResponsavel.Location = New System.Drawing.Point(377, 4)
        Me.LblResponsavel.Name = "LblResponsavel"
        Me.LblResponsavel.Size = New System.Drawing.Size(123, 22)
        Me.LblResponsavel.TabIndex = 179
        Me.LblResponsavel.Text = "Responsável"
        Me.LblResponsavel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblResponsavel.Visible = False
        '
        'LblLocalizacao2
        '
        Me.LblLocalizacao2.BackColor = System.Drawing.Color.White
        Me.LblLocalizacao2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLocalizacao2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LblLocalizacao2.Location = New System.Drawing.Point(248, 41)
        Me.LblLocalizacao2.Name = "LblLocalizacao2"
        Me.LblLocalizacao2.Size = New System.Drawing.Size(123, 28)
        Me.LblLocalizacao2.TabIndex = 178
        Me.LblLocalizacao2.Text = "Localização"
        Me.LblLocalizacao2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblLocalizacao2.Visible = False
        '
        'LblLocalizacao1
        '
        Me.LblLocalizacao1.BackColor = System.Drawing.Color.White
        Me.LblLocalizacao1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLocalizacao1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LblLocalizacao1.Location = New System.Drawing.Point(245, 4)
        Me.LblLocalizacao1.Name = "LblLocalizacao1"
        Me.LblLocalizacao1.Size = New System.Drawing.Size(126, 22)
        Me.LblLocalizacao1.TabIndex = 177
        Me.LblLocalizacao1.Text = "Localização"
        Me.LblLocalizacao1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblLocalizacao1.Visible = False
        '
        'LblNLoja
        '
        Me.LblNLoja.BackColor = System.Drawing.Color.White
        Me.LblNLoja.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNLoja.Location = New System.Drawing.Point(12, 3)
        Me.LblNLoja.Name = "LblNLoja"
        Me.LblNLoja.Size = New System.Drawing.Size(1176, 28)
        Me.LblNLoja.TabIndex = 174
        Me.LblNLoja.Text = "LOJA 01"
        Me.LblNLoja.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSVerPrincipal, Me.RSVer3, Me.RSVer2, Me.RSVer1})
        Me.ShapeContainer2.Size = New System.Drawing.Size(1200, 540)
        Me.ShapeContainer2.TabIndex = 203
        Me.ShapeContainer2.TabStop = False
        '
        'RSVerPrincipal
        '
        Me.RSVerPrincipal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSVerPrincipal.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.RSVerPrincipal.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSVerPrincipal.BorderColor = System.Drawing.SystemColors.ScrollBar
        Me.RSVerPrincipal.CornerRadius = 2
        Me.RSVerPrincipal.Location = New System.Drawing.Point(6, 35)
        Me.RSVerPrincipal.Name = "RSVerPrincipal"
        Me.RSVerPrincipal.Size = New System.Drawing.Size(1118, 41)
        Me.RSVerPrincipal.Visible = False
        '
        'RSVer3
        '
        Me.RSVer3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSVer3.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.RSVer3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSVer3.BorderColor = System.Drawing.SystemColors.ScrollBar
        Me.RSVer3.CornerRadius = 1
        Me.RSVer3.Location = New System.Drawing.Point(24, 323)
        Me.RSVer3.Name = "RSVer3"
        Me.RSVer3.Size = New System.Drawing.Size(1093, 3)
        Me.RSVer3.Visible = False
        '
        'RSVer2
        '
        Me.RSVer2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSVer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.RSVer2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSVer2.BorderColor = System.Drawing.SystemColors.ScrollBar
        Me.RSVer2.CornerRadius = 1
        Me.RSVer2.Location = New System.Drawing.Point(1115, 75)
        Me.RSVer2.Name = "RSVer2"
        Me.RSVer2.Size = New System.Drawing.Size(3, 250)
        Me.RSVer2.Visible = False
        '
        'RSVer1
        '
        Me.RSVer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.RSVer1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSVer1.BorderColor = System.Drawing.SystemColors.ScrollBar
        Me.RSVer1.CornerRadius = 2
        Me.RSVer1.Location = New System.Drawing.Point(24, 75)
        Me.RSVer1.Name = "RSVer1"
        Me.RSVer1.Size = New System.Drawing.Size(5, 250)
        Me.RSVer1.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.DataPropertyName = "TipoServidor"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle12.NullValue = CType(resources.GetObject("DataGridViewCellStyle24.NullValue"), Object)
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.DataGridViewImageColumn1.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewImageColumn1.FillWeight = 129.6606!
        Me.DataGridViewImageColumn1.HeaderText = "Column1"
        Me.DataGridViewImageColumn1.Image = CType(resources.GetObject("DataGridViewImageColumn1.Image"), System.Drawing.Image)
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewImageColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewImageColumn1.Width = 30
        '
        'DataGridViewImageColumn2
        '
        Me.DataGridViewImageColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewImageColumn2.FillWeight = 34.69618!
        Me.DataGridViewImageColumn2.HeaderText = "Column1"
        Me.DataGridViewImageColumn2.Image = CType(resources.GetObject("DataGridViewImageColumn2.Image"), System.Drawing.Image)
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewImageColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DataGridViewImageColumn3
        '
        Me.DataGridViewImageColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewImageColumn3.FillWeight = 35.1959!
        Me.DataGridViewImageColumn3.HeaderText = "Column2"
        Me.DataGridViewImageColumn3.Image = My.Resources.Resources.editar_16x16_Grey
        Me.DataGridViewImageColumn3.Name = "DataGridViewImageColumn3"
        Me.DataGridViewImageColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewImageColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DataGridViewImageColumn4
        '
        Me.DataGridViewImageColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewImageColumn4.FillWeight = 35.74834!
        Me.DataGridViewImageColumn4.HeaderText = "Column3"
        Me.DataGridViewImageColumn4.Image = My.Resources.Resources.eliminar_12x12_
        Me.DataGridViewImageColumn4.Name = "DataGridViewImageColumn4"
        Me.DataGridViewImageColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewImageColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DataGridViewImageColumn5
        '
        Me.DataGridViewImageColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewImageColumn5.FillWeight = 36.35547!
        Me.DataGridViewImageColumn5.HeaderText = "Column3"
        Me.DataGridViewImageColumn5.Image = My.Resources.Resources.eliminar_16x16_Dark
        Me.DataGridViewImageColumn5.Name = "DataGridViewImageColumn5"
        Me.DataGridViewImageColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewImageColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'FrmOrganigramaV3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1200, 600)
        Me.Controls.Add(Me.PnlLoja)
        Me.Controls.Add(Me.PnlSuperior)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmOrganigramaV3"
        Me.Text = "FrmOrganigramaV3"
        Me.PnlSuperior.ResumeLayout(False)
        CType(Me.PBExisteLoja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBDiagrama, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBLista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBNExisteLoja, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlLoja.ResumeLayout(False)
        CType(Me.PBServidoresAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBSeccoes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBDepImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBServers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVServersDep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEliminarBranco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEditarBranco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBLoja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBDepartamentosBranco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBLojaBranco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVDepartamentos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBCima, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBaixo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEditar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBDepartamentos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEliminarLojas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
