Partial Class FrmEmpresasV2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmEmpresasV2))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PnlSuperior = New System.Windows.Forms.Panel()
        Me.LblNome = New System.Windows.Forms.Label()
        Me.PnlSuperiorBlack = New System.Windows.Forms.Panel()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.LblReceber = New System.Windows.Forms.Label()
        Me.LblEnviar = New System.Windows.Forms.Label()
        Me.PBReceber = New System.Windows.Forms.PictureBox()
        Me.PBEnviar = New System.Windows.Forms.PictureBox()
        Me.LblCancelar = New System.Windows.Forms.Label()
        Me.PBCancelar = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer23 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSEnviarVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSReceberVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCancelarVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlEsqPrincipal = New System.Windows.Forms.Panel()
        Me.PnlEsquerdo = New System.Windows.Forms.Panel()
        Me.PnlEsqDir2 = New System.Windows.Forms.Panel()
        Me.PnlEsqDir = New System.Windows.Forms.Panel()
        Me.PictureBoxDireita = New System.Windows.Forms.PictureBox()
        Me.PictureBoxEsquerda = New System.Windows.Forms.PictureBox()
        Me.PnlEmpresas = New System.Windows.Forms.Panel()
        Me.pnlPrincipal = New System.Windows.Forms.Panel()
        Me.PnlEmp18 = New System.Windows.Forms.Panel()
        Me.LblCodEmp18 = New System.Windows.Forms.Label()
        Me.LblCodEmpresa18 = New System.Windows.Forms.Label()
        Me.LblNomeEmpresa18 = New System.Windows.Forms.Label()
        Me.PBDelEmp18 = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer16 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSPnl18 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlEmp16 = New System.Windows.Forms.Panel()
        Me.LblCodEmpresa16 = New System.Windows.Forms.Label()
        Me.LblCodEmp16 = New System.Windows.Forms.Label()
        Me.LblNomeEmpresa16 = New System.Windows.Forms.Label()
        Me.PBDelEmp16 = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer17 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSPnl16 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlEmp17 = New System.Windows.Forms.Panel()
        Me.LblCodEmpresa17 = New System.Windows.Forms.Label()
        Me.LblCodEmp17 = New System.Windows.Forms.Label()
        Me.LblNomeEmpresa17 = New System.Windows.Forms.Label()
        Me.PBDelEmp17 = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer18 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSPnl17 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlEmp15 = New System.Windows.Forms.Panel()
        Me.LblCodEmpresa15 = New System.Windows.Forms.Label()
        Me.LblCodEmp15 = New System.Windows.Forms.Label()
        Me.LblNomeEmpresa15 = New System.Windows.Forms.Label()
        Me.PBDelEmp15 = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer19 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSPnl15 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlEmp14 = New System.Windows.Forms.Panel()
        Me.LblCodEmpresa14 = New System.Windows.Forms.Label()
        Me.LblCodEmp14 = New System.Windows.Forms.Label()
        Me.LblNomeEmpresa14 = New System.Windows.Forms.Label()
        Me.PBDelEmp14 = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer20 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSPnl14 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlEmp13 = New System.Windows.Forms.Panel()
        Me.LblCodEmpresa13 = New System.Windows.Forms.Label()
        Me.LblCodEmp13 = New System.Windows.Forms.Label()
        Me.LblNomeEmpresa13 = New System.Windows.Forms.Label()
        Me.PBDelEmp13 = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer21 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSPnl13 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlEmp12 = New System.Windows.Forms.Panel()
        Me.LblCodEmp12 = New System.Windows.Forms.Label()
        Me.LblCodEmpresa12 = New System.Windows.Forms.Label()
        Me.LblNomeEmpresa12 = New System.Windows.Forms.Label()
        Me.PBDelEmp12 = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer15 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSPnl12 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlEmp10 = New System.Windows.Forms.Panel()
        Me.LblCodEmpresa10 = New System.Windows.Forms.Label()
        Me.LblCodEmp10 = New System.Windows.Forms.Label()
        Me.LblNomeEmpresa10 = New System.Windows.Forms.Label()
        Me.PBDelEmp10 = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer13 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSPnl10 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlEmp11 = New System.Windows.Forms.Panel()
        Me.LblCodEmpresa11 = New System.Windows.Forms.Label()
        Me.LblCodEmp11 = New System.Windows.Forms.Label()
        Me.LblNomeEmpresa11 = New System.Windows.Forms.Label()
        Me.PBDelEmp11 = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer14 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSPnl11 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlEmp9 = New System.Windows.Forms.Panel()
        Me.LblCodEmpresa9 = New System.Windows.Forms.Label()
        Me.LblCodEmp9 = New System.Windows.Forms.Label()
        Me.LblNomeEmpresa9 = New System.Windows.Forms.Label()
        Me.PBDelEmp9 = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer12 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSPnl9 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlEmp8 = New System.Windows.Forms.Panel()
        Me.LblCodEmpresa8 = New System.Windows.Forms.Label()
        Me.LblCodEmp8 = New System.Windows.Forms.Label()
        Me.LblNomeEmpresa8 = New System.Windows.Forms.Label()
        Me.PBDelEmp8 = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer11 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSPnl8 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlEmp7 = New System.Windows.Forms.Panel()
        Me.LblCodEmpresa7 = New System.Windows.Forms.Label()
        Me.LblCodEmp7 = New System.Windows.Forms.Label()
        Me.LblNomeEmpresa7 = New System.Windows.Forms.Label()
        Me.PBDelEmp7 = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer10 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSPnl7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlEmp6 = New System.Windows.Forms.Panel()
        Me.LblCodEmpresa6 = New System.Windows.Forms.Label()
        Me.LblCodEmp6 = New System.Windows.Forms.Label()
        Me.LblNomeEmpresa6 = New System.Windows.Forms.Label()
        Me.PBDelEmp6 = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer9 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSPnl6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlEmp4 = New System.Windows.Forms.Panel()
        Me.LblCodEmpresa4 = New System.Windows.Forms.Label()
        Me.LblCodEmp4 = New System.Windows.Forms.Label()
        Me.LblNomeEmpresa4 = New System.Windows.Forms.Label()
        Me.PBDelEmp4 = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer7 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSPnl4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlEmp5 = New System.Windows.Forms.Panel()
        Me.LblCodEmpresa5 = New System.Windows.Forms.Label()
        Me.LblCodEmp5 = New System.Windows.Forms.Label()
        Me.LblNomeEmpresa5 = New System.Windows.Forms.Label()
        Me.PBDelEmp5 = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer8 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSPnl5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlEmp3 = New System.Windows.Forms.Panel()
        Me.LblCodEmpresa3 = New System.Windows.Forms.Label()
        Me.LblCodEmp3 = New System.Windows.Forms.Label()
        Me.LblNomeEmpresa3 = New System.Windows.Forms.Label()
        Me.PBDelEmp3 = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer6 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSPnl3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlEmp2 = New System.Windows.Forms.Panel()
        Me.LblCodEmpresa2 = New System.Windows.Forms.Label()
        Me.LblCodEmp2 = New System.Windows.Forms.Label()
        Me.LblNomeEmpresa2 = New System.Windows.Forms.Label()
        Me.PBDelEmp2 = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSPnl2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlEmp1 = New System.Windows.Forms.Panel()
        Me.LblCodEmpresa1 = New System.Windows.Forms.Label()
        Me.LblCodEmp1 = New System.Windows.Forms.Label()
        Me.LblNomeEmpresa = New System.Windows.Forms.Label()
        Me.PBDelEmp1 = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSPnl1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.DGVEmpresas = New System.Windows.Forms.DataGridView()
        Me.CodEmpresa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomeEmpresa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.LblContador = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.LblNovo = New System.Windows.Forms.Label()
        Me.PBGravarBranco = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PBGrelhaRed = New System.Windows.Forms.PictureBox()
        Me.PBListaRed = New System.Windows.Forms.PictureBox()
        Me.PBDelete = New System.Windows.Forms.PictureBox()
        Me.PBLista = New System.Windows.Forms.PictureBox()
        Me.PBGrelha = New System.Windows.Forms.PictureBox()
        Me.LBLCDescricao = New System.Windows.Forms.Label()
        Me.LblCCodigo = New System.Windows.Forms.Label()
        Me.PBBarra = New System.Windows.Forms.PictureBox()
        Me.PBApagarPesquisa = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TxtProcurar = New System.Windows.Forms.TextBox()
        Me.LblIndicacao = New System.Windows.Forms.Label()
        Me.LblTexto = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PBGravarVermelho = New System.Windows.Forms.PictureBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.VScrollBar1 = New System.Windows.Forms.VScrollBar()
        Me.PnlDireito = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtCDecimais = New System.Windows.Forms.TextBox()
        Me.TxtDescricao = New System.Windows.Forms.TextBox()
        Me.TxtCodigo = New System.Windows.Forms.TextBox()
        Me.PBMostrarFam = New System.Windows.Forms.PictureBox()
        Me.PBMostrarArt = New System.Windows.Forms.PictureBox()
        Me.ChkAtual = New System.Windows.Forms.CheckBox()
        Me.PBMostrarFamilias = New System.Windows.Forms.PictureBox()
        Me.CmbFamilias = New System.Windows.Forms.ComboBox()
        Me.PBMostrarArtigos = New System.Windows.Forms.PictureBox()
        Me.CmbArtigos = New System.Windows.Forms.ComboBox()
        Me.LblTamanhoCodigos = New System.Windows.Forms.Label()
        Me.LblTFamilias = New System.Windows.Forms.Label()
        Me.LblTArtigos = New System.Windows.Forms.Label()
        Me.LblCDecimais = New System.Windows.Forms.Label()
        Me.LblDescricao = New System.Windows.Forms.Label()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.LblIndicaCampos = New System.Windows.Forms.Label()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSCMBArtigos = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCMBFamilias = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCDecimais = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSDescricao = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCodigo = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCMBFamilias2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCMBArtigos2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCDecimais2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSDescricao2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCodigo2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlSuperiorFamilia = New System.Windows.Forms.Panel()
        Me.PBCancela = New System.Windows.Forms.PictureBox()
        Me.LblCancela = New System.Windows.Forms.Label()
        Me.PBGrava = New System.Windows.Forms.PictureBox()
        Me.LblGravar = New System.Windows.Forms.Label()
        Me.LblEmpresasEsq = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSGravar = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCancelar = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PBAllEmpresas = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.TimerEsquerda = New System.Windows.Forms.Timer(Me.components)
        Me.TimerDireita = New System.Windows.Forms.Timer(Me.components)
        Me.PnlMsg = New System.Windows.Forms.Panel()
        Me.lblMsg = New System.Windows.Forms.Label()
        Me.lblSuperior = New System.Windows.Forms.Label()
        Me.PBClose = New System.Windows.Forms.PictureBox()
        Me.BtnSim = New System.Windows.Forms.Button()
        Me.BtnCancelar = New System.Windows.Forms.Button()
        Me.PBNao = New System.Windows.Forms.PictureBox()
        Me.PBEliminar = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer22 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape11 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSBorderForm = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape12 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PnlSuperior.SuspendLayout()
        Me.PnlSuperiorBlack.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBReceber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEnviar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEsqPrincipal.SuspendLayout()
        Me.PnlEsquerdo.SuspendLayout()
        Me.PnlEsqDir2.SuspendLayout()
        Me.PnlEsqDir.SuspendLayout()
        CType(Me.PictureBoxDireita, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxEsquerda, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEmpresas.SuspendLayout()
        Me.pnlPrincipal.SuspendLayout()
        Me.PnlEmp18.SuspendLayout()
        CType(Me.PBDelEmp18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEmp16.SuspendLayout()
        CType(Me.PBDelEmp16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEmp17.SuspendLayout()
        CType(Me.PBDelEmp17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEmp15.SuspendLayout()
        CType(Me.PBDelEmp15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEmp14.SuspendLayout()
        CType(Me.PBDelEmp14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEmp13.SuspendLayout()
        CType(Me.PBDelEmp13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEmp12.SuspendLayout()
        CType(Me.PBDelEmp12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEmp10.SuspendLayout()
        CType(Me.PBDelEmp10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEmp11.SuspendLayout()
        CType(Me.PBDelEmp11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEmp9.SuspendLayout()
        CType(Me.PBDelEmp9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEmp8.SuspendLayout()
        CType(Me.PBDelEmp8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEmp7.SuspendLayout()
        CType(Me.PBDelEmp7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEmp6.SuspendLayout()
        CType(Me.PBDelEmp6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEmp4.SuspendLayout()
        CType(Me.PBDelEmp4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEmp5.SuspendLayout()
        CType(Me.PBDelEmp5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEmp3.SuspendLayout()
        CType(Me.PBDelEmp3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEmp2.SuspendLayout()
        CType(Me.PBDelEmp2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEmp1.SuspendLayout()
        CType(Me.PBDelEmp1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVEmpresas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.PBGravarBranco, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PBGrelhaRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBListaRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBLista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGrelha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBarra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBApagarPesquisa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGravarVermelho, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.PnlDireito.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PBMostrarFam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMostrarArt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMostrarFamilias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMostrarArtigos, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'PnlSuperior
        '
        Me.PnlSuperior.BackColor = System.Drawing.Color.Transparent
        Me.PnlSuperior.Controls.Add(Me.LblNome)
        Me.PnlSuperior.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperior.Location = New System.Drawing.Point(0, 0)
        Me.PnlSuperior.Name = "PnlSuperior"
        Me.PnlSuperior.Size = New System.Drawing.Size(1200, 41)
        Me.PnlSuperior.TabIndex = 95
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
        Me.LblNome.Text = "EMPRESAS"
        Me.LblNome.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PnlSuperiorBlack
        '
        Me.PnlSuperiorBlack.BackColor = System.Drawing.Color.White
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox9)
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox8)
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox4)
        Me.PnlSuperiorBlack.Controls.Add(Me.Panel5)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblReceber)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblEnviar)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBReceber)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBEnviar)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblCancelar)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBCancelar)
        Me.PnlSuperiorBlack.Controls.Add(Me.ShapeContainer23)
        Me.PnlSuperiorBlack.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlSuperiorBlack.Location = New System.Drawing.Point(22, 542)
        Me.PnlSuperiorBlack.Name = "PnlSuperiorBlack"
        Me.PnlSuperiorBlack.Size = New System.Drawing.Size(1178, 58)
        Me.PnlSuperiorBlack.TabIndex = 98
        '
        'PictureBox9
        '
        Me.PictureBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox9.BackColor = System.Drawing.Color.White
        Me.PictureBox9.ErrorImage = Nothing
        Me.PictureBox9.Image = My.Resources.Resources.enviar_16x16
        Me.PictureBox9.Location = New System.Drawing.Point(1053, 18)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox9.TabIndex = 171
        Me.PictureBox9.TabStop = False
        Me.PictureBox9.Visible = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox8.BackColor = System.Drawing.Color.White
        Me.PictureBox8.ErrorImage = Nothing
        Me.PictureBox8.Image = My.Resources.Resources.receber_16x16
        Me.PictureBox8.Location = New System.Drawing.Point(902, 18)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox8.TabIndex = 170
        Me.PictureBox8.TabStop = False
        Me.PictureBox8.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.ErrorImage = Nothing
        Me.PictureBox4.Image = My.Resources.Resources.voltar_1_16x16
        Me.PictureBox4.Location = New System.Drawing.Point(27, 17)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox4.TabIndex = 97
        Me.PictureBox4.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.Location = New System.Drawing.Point(1156, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(22, 58)
        Me.Panel5.TabIndex = 173
        '
        'LblReceber
        '
        Me.LblReceber.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblReceber.BackColor = System.Drawing.Color.White
        Me.LblReceber.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblReceber.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblReceber.ForeColor = System.Drawing.Color.Black
        Me.LblReceber.Location = New System.Drawing.Point(920, 18)
        Me.LblReceber.Name = "LblReceber"
        Me.LblReceber.Size = New System.Drawing.Size(68, 19)
        Me.LblReceber.TabIndex = 169
        Me.LblReceber.Text = "RECEBER"
        Me.LblReceber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblReceber.Visible = False
        '
        'LblEnviar
        '
        Me.LblEnviar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblEnviar.BackColor = System.Drawing.Color.White
        Me.LblEnviar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblEnviar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEnviar.ForeColor = System.Drawing.Color.Black
        Me.LblEnviar.Location = New System.Drawing.Point(1072, 18)
        Me.LblEnviar.Name = "LblEnviar"
        Me.LblEnviar.Size = New System.Drawing.Size(70, 19)
        Me.LblEnviar.TabIndex = 168
        Me.LblEnviar.Text = "ENVIAR"
        Me.LblEnviar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblEnviar.Visible = False
        '
        'PBReceber
        '
        Me.PBReceber.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBReceber.BackColor = System.Drawing.Color.White
        Me.PBReceber.BackgroundImage = CType(resources.GetObject("PBReceber.BackgroundImage"), System.Drawing.Image)
        Me.PBReceber.Location = New System.Drawing.Point(888, 6)
        Me.PBReceber.Name = "PBReceber"
        Me.PBReceber.Size = New System.Drawing.Size(118, 44)
        Me.PBReceber.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBReceber.TabIndex = 167
        Me.PBReceber.TabStop = False
        Me.PBReceber.Visible = False
        '
        'PBEnviar
        '
        Me.PBEnviar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBEnviar.BackColor = System.Drawing.Color.White
        Me.PBEnviar.BackgroundImage = CType(resources.GetObject("PBEnviar.BackgroundImage"), System.Drawing.Image)
        Me.PBEnviar.Location = New System.Drawing.Point(1035, 6)
        Me.PBEnviar.Name = "PBEnviar"
        Me.PBEnviar.Size = New System.Drawing.Size(118, 44)
        Me.PBEnviar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEnviar.TabIndex = 166
        Me.PBEnviar.TabStop = False
        Me.PBEnviar.Visible = False
        '
        'LblCancelar
        '
        Me.LblCancelar.BackColor = System.Drawing.Color.White
        Me.LblCancelar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblCancelar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCancelar.ForeColor = System.Drawing.Color.Black
        Me.LblCancelar.Location = New System.Drawing.Point(43, 17)
        Me.LblCancelar.Name = "LblCancelar"
        Me.LblCancelar.Size = New System.Drawing.Size(76, 19)
        Me.LblCancelar.TabIndex = 165
        Me.LblCancelar.Text = "CANCELAR"
        Me.LblCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PBCancelar
        '
        Me.PBCancelar.BackColor = System.Drawing.Color.White
        Me.PBCancelar.BackgroundImage = CType(resources.GetObject("PBCancelar.BackgroundImage"), System.Drawing.Image)
        Me.PBCancelar.Location = New System.Drawing.Point(9, 5)
        Me.PBCancelar.Name = "PBCancelar"
        Me.PBCancelar.Size = New System.Drawing.Size(118, 44)
        Me.PBCancelar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBCancelar.TabIndex = 96
        Me.PBCancelar.TabStop = False
        '
        'ShapeContainer23
        '
        Me.ShapeContainer23.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer23.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer23.Name = "ShapeContainer23"
        Me.ShapeContainer23.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSEnviarVer, Me.RSReceberVer, Me.RSCancelarVer})
        Me.ShapeContainer23.Size = New System.Drawing.Size(1178, 58)
        Me.ShapeContainer23.TabIndex = 172
        Me.ShapeContainer23.TabStop = False
        '
        'RSEnviarVer
        '
        Me.RSEnviarVer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSEnviarVer.BorderColor = System.Drawing.Color.White
        Me.RSEnviarVer.CornerRadius = 3
        Me.RSEnviarVer.Location = New System.Drawing.Point(1040, 12)
        Me.RSEnviarVer.Name = "RSEnviarVer"
        Me.RSEnviarVer.Size = New System.Drawing.Size(109, 31)
        Me.RSEnviarVer.Visible = False
        '
        'RSReceberVer
        '
        Me.RSReceberVer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSReceberVer.BorderColor = System.Drawing.Color.White
        Me.RSReceberVer.CornerRadius = 3
        Me.RSReceberVer.Location = New System.Drawing.Point(892, 12)
        Me.RSReceberVer.Name = "RSReceberVer"
        Me.RSReceberVer.Size = New System.Drawing.Size(109, 31)
        Me.RSReceberVer.Visible = False
        '
        'RSCancelarVer
        '
        Me.RSCancelarVer.BorderColor = System.Drawing.Color.White
        Me.RSCancelarVer.CornerRadius = 3
        Me.RSCancelarVer.Location = New System.Drawing.Point(16, 11)
        Me.RSCancelarVer.Name = "RSCancelarVer"
        Me.RSCancelarVer.Size = New System.Drawing.Size(104, 31)
        Me.RSCancelarVer.Visible = False
        '
        'PnlEsqPrincipal
        '
        Me.PnlEsqPrincipal.BackColor = System.Drawing.Color.White
        Me.PnlEsqPrincipal.Controls.Add(Me.PnlEsquerdo)
        Me.PnlEsqPrincipal.Dock = System.Windows.Forms.DockStyle.Left
        Me.PnlEsqPrincipal.Location = New System.Drawing.Point(22, 41)
        Me.PnlEsqPrincipal.Name = "PnlEsqPrincipal"
        Me.PnlEsqPrincipal.Size = New System.Drawing.Size(600, 501)
        Me.PnlEsqPrincipal.TabIndex = 99
        '
        'PnlEsquerdo
        '
        Me.PnlEsquerdo.Controls.Add(Me.PnlEsqDir2)
        Me.PnlEsquerdo.Controls.Add(Me.PnlEmpresas)
        Me.PnlEsquerdo.Controls.Add(Me.DGVEmpresas)
        Me.PnlEsquerdo.Controls.Add(Me.Panel11)
        Me.PnlEsquerdo.Controls.Add(Me.Panel6)
        Me.PnlEsquerdo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlEsquerdo.Location = New System.Drawing.Point(0, 0)
        Me.PnlEsquerdo.Name = "PnlEsquerdo"
        Me.PnlEsquerdo.Size = New System.Drawing.Size(600, 501)
        Me.PnlEsquerdo.TabIndex = 159
        '
        'PnlEsqDir2
        '
        Me.PnlEsqDir2.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.PnlEsqDir2.Controls.Add(Me.PnlEsqDir)
        Me.PnlEsqDir2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlEsqDir2.Location = New System.Drawing.Point(0, 429)
        Me.PnlEsqDir2.Name = "PnlEsqDir2"
        Me.PnlEsqDir2.Size = New System.Drawing.Size(600, 48)
        Me.PnlEsqDir2.TabIndex = 168
        Me.PnlEsqDir2.Visible = False
        '
        'PnlEsqDir
        '
        Me.PnlEsqDir.BackColor = System.Drawing.Color.White
        Me.PnlEsqDir.Controls.Add(Me.PictureBoxDireita)
        Me.PnlEsqDir.Controls.Add(Me.PictureBoxEsquerda)
        Me.PnlEsqDir.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlEsqDir.Location = New System.Drawing.Point(0, 0)
        Me.PnlEsqDir.Name = "PnlEsqDir"
        Me.PnlEsqDir.Size = New System.Drawing.Size(600, 48)
        Me.PnlEsqDir.TabIndex = 13
        Me.PnlEsqDir.Visible = False
        '
        'PictureBoxDireita
        '
        Me.PictureBoxDireita.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxDireita.BackColor = System.Drawing.Color.White
        Me.PictureBoxDireita.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxDireita.Image = CType(resources.GetObject("PictureBoxDireita.Image"), System.Drawing.Image)
        Me.PictureBoxDireita.Location = New System.Drawing.Point(559, 3)
        Me.PictureBoxDireita.Name = "PictureBoxDireita"
        Me.PictureBoxDireita.Size = New System.Drawing.Size(20, 27)
        Me.PictureBoxDireita.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBoxDireita.TabIndex = 9
        Me.PictureBoxDireita.TabStop = False
        Me.PictureBoxDireita.Visible = False
        '
        'PictureBoxEsquerda
        '
        Me.PictureBoxEsquerda.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxEsquerda.BackColor = System.Drawing.Color.White
        Me.PictureBoxEsquerda.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxEsquerda.Image = CType(resources.GetObject("PictureBoxEsquerda.Image"), System.Drawing.Image)
        Me.PictureBoxEsquerda.Location = New System.Drawing.Point(14, 4)
        Me.PictureBoxEsquerda.Name = "PictureBoxEsquerda"
        Me.PictureBoxEsquerda.Size = New System.Drawing.Size(20, 27)
        Me.PictureBoxEsquerda.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBoxEsquerda.TabIndex = 10
        Me.PictureBoxEsquerda.TabStop = False
        Me.PictureBoxEsquerda.Visible = False
        '
        'PnlEmpresas
        '
        Me.PnlEmpresas.BackColor = System.Drawing.Color.Gainsboro
        Me.PnlEmpresas.Controls.Add(Me.pnlPrincipal)
        Me.PnlEmpresas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlEmpresas.Location = New System.Drawing.Point(0, 87)
        Me.PnlEmpresas.Name = "PnlEmpresas"
        Me.PnlEmpresas.Size = New System.Drawing.Size(600, 390)
        Me.PnlEmpresas.TabIndex = 167
        Me.PnlEmpresas.Visible = False
        '
        'pnlPrincipal
        '
        Me.pnlPrincipal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlPrincipal.BackColor = System.Drawing.Color.White
        Me.pnlPrincipal.Controls.Add(Me.PnlEmp18)
        Me.pnlPrincipal.Controls.Add(Me.PnlEmp16)
        Me.pnlPrincipal.Controls.Add(Me.PnlEmp17)
        Me.pnlPrincipal.Controls.Add(Me.PnlEmp15)
        Me.pnlPrincipal.Controls.Add(Me.PnlEmp14)
        Me.pnlPrincipal.Controls.Add(Me.PnlEmp13)
        Me.pnlPrincipal.Controls.Add(Me.PnlEmp12)
        Me.pnlPrincipal.Controls.Add(Me.PnlEmp10)
        Me.pnlPrincipal.Controls.Add(Me.PnlEmp11)
        Me.pnlPrincipal.Controls.Add(Me.PnlEmp9)
        Me.pnlPrincipal.Controls.Add(Me.PnlEmp8)
        Me.pnlPrincipal.Controls.Add(Me.PnlEmp7)
        Me.pnlPrincipal.Controls.Add(Me.PnlEmp6)
        Me.pnlPrincipal.Controls.Add(Me.PnlEmp4)
        Me.pnlPrincipal.Controls.Add(Me.PnlEmp5)
        Me.pnlPrincipal.Controls.Add(Me.PnlEmp3)
        Me.pnlPrincipal.Controls.Add(Me.PnlEmp2)
        Me.pnlPrincipal.Controls.Add(Me.PnlEmp1)
        Me.pnlPrincipal.Location = New System.Drawing.Point(-100, -1)
        Me.pnlPrincipal.Name = "pnlPrincipal"
        Me.pnlPrincipal.Size = New System.Drawing.Size(6000, 392)
        Me.pnlPrincipal.TabIndex = 15
        '
        'PnlEmp18
        '
        Me.PnlEmp18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PnlEmp18.BackgroundImage = CType(resources.GetObject("PnlEmp18.BackgroundImage"), System.Drawing.Image)
        Me.PnlEmp18.Controls.Add(Me.LblCodEmp18)
        Me.PnlEmp18.Controls.Add(Me.LblCodEmpresa18)
        Me.PnlEmp18.Controls.Add(Me.LblNomeEmpresa18)
        Me.PnlEmp18.Controls.Add(Me.PBDelEmp18)
        Me.PnlEmp18.Controls.Add(Me.ShapeContainer16)
        Me.PnlEmp18.Cursor = System.Windows.Forms.Cursors.Default
        Me.PnlEmp18.Location = New System.Drawing.Point(2409, 240)
        Me.PnlEmp18.Name = "PnlEmp18"
        Me.PnlEmp18.Size = New System.Drawing.Size(271, 97)
        Me.PnlEmp18.TabIndex = 29
        Me.PnlEmp18.Visible = False
        '
        'LblCodEmp18
        '
        Me.LblCodEmp18.AutoSize = True
        Me.LblCodEmp18.BackColor = System.Drawing.Color.White
        Me.LblCodEmp18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmp18.Location = New System.Drawing.Point(19, 59)
        Me.LblCodEmp18.Name = "LblCodEmp18"
        Me.LblCodEmp18.Size = New System.Drawing.Size(46, 15)
        Me.LblCodEmp18.TabIndex = 106
        Me.LblCodEmp18.Text = "Código"
        '
        'LblCodEmpresa18
        '
        Me.LblCodEmpresa18.BackColor = System.Drawing.Color.White
        Me.LblCodEmpresa18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmpresa18.Location = New System.Drawing.Point(70, 57)
        Me.LblCodEmpresa18.Name = "LblCodEmpresa18"
        Me.LblCodEmpresa18.Size = New System.Drawing.Size(80, 20)
        Me.LblCodEmpresa18.TabIndex = 105
        Me.LblCodEmpresa18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblNomeEmpresa18
        '
        Me.LblNomeEmpresa18.BackColor = System.Drawing.Color.White
        Me.LblNomeEmpresa18.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomeEmpresa18.Location = New System.Drawing.Point(18, 20)
        Me.LblNomeEmpresa18.Name = "LblNomeEmpresa18"
        Me.LblNomeEmpresa18.Size = New System.Drawing.Size(205, 19)
        Me.LblNomeEmpresa18.TabIndex = 102
        Me.LblNomeEmpresa18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBDelEmp18
        '
        Me.PBDelEmp18.BackColor = System.Drawing.Color.White
        Me.PBDelEmp18.BackgroundImage = CType(resources.GetObject("PBDelEmp18.BackgroundImage"), System.Drawing.Image)
        Me.PBDelEmp18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBDelEmp18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDelEmp18.ErrorImage = Nothing
        Me.PBDelEmp18.Location = New System.Drawing.Point(231, 10)
        Me.PBDelEmp18.Name = "PBDelEmp18"
        Me.PBDelEmp18.Size = New System.Drawing.Size(27, 27)
        Me.PBDelEmp18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDelEmp18.TabIndex = 101
        Me.PBDelEmp18.TabStop = False
        '
        'ShapeContainer16
        '
        Me.ShapeContainer16.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer16.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer16.Name = "ShapeContainer16"
        Me.ShapeContainer16.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSPnl18})
        Me.ShapeContainer16.Size = New System.Drawing.Size(271, 97)
        Me.ShapeContainer16.TabIndex = 107
        Me.ShapeContainer16.TabStop = False
        '
        'RSPnl18
        '
        Me.RSPnl18.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.RSPnl18.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSPnl18.BorderColor = System.Drawing.Color.Red
        Me.RSPnl18.CornerRadius = 5
        Me.RSPnl18.Location = New System.Drawing.Point(7, 4)
        Me.RSPnl18.Name = "RSPnl18"
        Me.RSPnl18.Size = New System.Drawing.Size(256, 89)
        Me.RSPnl18.Visible = False
        '
        'PnlEmp16
        '
        Me.PnlEmp16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PnlEmp16.BackgroundImage = CType(resources.GetObject("PnlEmp16.BackgroundImage"), System.Drawing.Image)
        Me.PnlEmp16.Controls.Add(Me.LblCodEmpresa16)
        Me.PnlEmp16.Controls.Add(Me.LblCodEmp16)
        Me.PnlEmp16.Controls.Add(Me.LblNomeEmpresa16)
        Me.PnlEmp16.Controls.Add(Me.PBDelEmp16)
        Me.PnlEmp16.Controls.Add(Me.ShapeContainer17)
        Me.PnlEmp16.Cursor = System.Windows.Forms.Cursors.Default
        Me.PnlEmp16.Location = New System.Drawing.Point(2409, 127)
        Me.PnlEmp16.Name = "PnlEmp16"
        Me.PnlEmp16.Size = New System.Drawing.Size(271, 97)
        Me.PnlEmp16.TabIndex = 30
        Me.PnlEmp16.Visible = False
        '
        'LblCodEmpresa16
        '
        Me.LblCodEmpresa16.BackColor = System.Drawing.Color.White
        Me.LblCodEmpresa16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmpresa16.Location = New System.Drawing.Point(70, 58)
        Me.LblCodEmpresa16.Name = "LblCodEmpresa16"
        Me.LblCodEmpresa16.Size = New System.Drawing.Size(80, 20)
        Me.LblCodEmpresa16.TabIndex = 105
        Me.LblCodEmpresa16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCodEmp16
        '
        Me.LblCodEmp16.AutoSize = True
        Me.LblCodEmp16.BackColor = System.Drawing.Color.White
        Me.LblCodEmp16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmp16.Location = New System.Drawing.Point(18, 60)
        Me.LblCodEmp16.Name = "LblCodEmp16"
        Me.LblCodEmp16.Size = New System.Drawing.Size(46, 15)
        Me.LblCodEmp16.TabIndex = 103
        Me.LblCodEmp16.Text = "Código"
        '
        'LblNomeEmpresa16
        '
        Me.LblNomeEmpresa16.BackColor = System.Drawing.Color.White
        Me.LblNomeEmpresa16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomeEmpresa16.Location = New System.Drawing.Point(18, 20)
        Me.LblNomeEmpresa16.Name = "LblNomeEmpresa16"
        Me.LblNomeEmpresa16.Size = New System.Drawing.Size(205, 19)
        Me.LblNomeEmpresa16.TabIndex = 102
        Me.LblNomeEmpresa16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBDelEmp16
        '
        Me.PBDelEmp16.BackColor = System.Drawing.Color.White
        Me.PBDelEmp16.BackgroundImage = CType(resources.GetObject("PBDelEmp16.BackgroundImage"), System.Drawing.Image)
        Me.PBDelEmp16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBDelEmp16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDelEmp16.ErrorImage = Nothing
        Me.PBDelEmp16.Location = New System.Drawing.Point(231, 10)
        Me.PBDelEmp16.Name = "PBDelEmp16"
        Me.PBDelEmp16.Size = New System.Drawing.Size(27, 27)
        Me.PBDelEmp16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDelEmp16.TabIndex = 101
        Me.PBDelEmp16.TabStop = False
        '
        'ShapeContainer17
        '
        Me.ShapeContainer17.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer17.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer17.Name = "ShapeContainer17"
        Me.ShapeContainer17.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSPnl16})
        Me.ShapeContainer17.Size = New System.Drawing.Size(271, 97)
        Me.ShapeContainer17.TabIndex = 106
        Me.ShapeContainer17.TabStop = False
        '
        'RSPnl16
        '
        Me.RSPnl16.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.RSPnl16.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSPnl16.BorderColor = System.Drawing.Color.Red
        Me.RSPnl16.CornerRadius = 5
        Me.RSPnl16.Location = New System.Drawing.Point(7, 4)
        Me.RSPnl16.Name = "RSPnl16"
        Me.RSPnl16.Size = New System.Drawing.Size(256, 89)
        Me.RSPnl16.Visible = False
        '
        'PnlEmp17
        '
        Me.PnlEmp17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PnlEmp17.BackgroundImage = CType(resources.GetObject("PnlEmp17.BackgroundImage"), System.Drawing.Image)
        Me.PnlEmp17.Controls.Add(Me.LblCodEmpresa17)
        Me.PnlEmp17.Controls.Add(Me.LblCodEmp17)
        Me.PnlEmp17.Controls.Add(Me.LblNomeEmpresa17)
        Me.PnlEmp17.Controls.Add(Me.PBDelEmp17)
        Me.PnlEmp17.Controls.Add(Me.ShapeContainer18)
        Me.PnlEmp17.Cursor = System.Windows.Forms.Cursors.Default
        Me.PnlEmp17.Location = New System.Drawing.Point(2114, 240)
        Me.PnlEmp17.Name = "PnlEmp17"
        Me.PnlEmp17.Size = New System.Drawing.Size(271, 97)
        Me.PnlEmp17.TabIndex = 26
        Me.PnlEmp17.Visible = False
        '
        'LblCodEmpresa17
        '
        Me.LblCodEmpresa17.BackColor = System.Drawing.Color.White
        Me.LblCodEmpresa17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmpresa17.Location = New System.Drawing.Point(70, 58)
        Me.LblCodEmpresa17.Name = "LblCodEmpresa17"
        Me.LblCodEmpresa17.Size = New System.Drawing.Size(80, 20)
        Me.LblCodEmpresa17.TabIndex = 105
        Me.LblCodEmpresa17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCodEmp17
        '
        Me.LblCodEmp17.AutoSize = True
        Me.LblCodEmp17.BackColor = System.Drawing.Color.White
        Me.LblCodEmp17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmp17.Location = New System.Drawing.Point(18, 60)
        Me.LblCodEmp17.Name = "LblCodEmp17"
        Me.LblCodEmp17.Size = New System.Drawing.Size(46, 15)
        Me.LblCodEmp17.TabIndex = 103
        Me.LblCodEmp17.Text = "Código"
        '
        'LblNomeEmpresa17
        '
        Me.LblNomeEmpresa17.BackColor = System.Drawing.Color.White
        Me.LblNomeEmpresa17.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomeEmpresa17.Location = New System.Drawing.Point(18, 20)
        Me.LblNomeEmpresa17.Name = "LblNomeEmpresa17"
        Me.LblNomeEmpresa17.Size = New System.Drawing.Size(205, 19)
        Me.LblNomeEmpresa17.TabIndex = 102
        Me.LblNomeEmpresa17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBDelEmp17
        '
        Me.PBDelEmp17.BackColor = System.Drawing.Color.White
        Me.PBDelEmp17.BackgroundImage = CType(resources.GetObject("PBDelEmp17.BackgroundImage"), System.Drawing.Image)
        Me.PBDelEmp17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBDelEmp17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDelEmp17.ErrorImage = Nothing
        Me.PBDelEmp17.Location = New System.Drawing.Point(228, 10)
        Me.PBDelEmp17.Name = "PBDelEmp17"
        Me.PBDelEmp17.Size = New System.Drawing.Size(27, 27)
        Me.PBDelEmp17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDelEmp17.TabIndex = 101
        Me.PBDelEmp17.TabStop = False
        '
        'ShapeContainer18
        '
        Me.ShapeContainer18.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer18.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer18.Name = "ShapeContainer18"
        Me.ShapeContainer18.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSPnl17})
        Me.ShapeContainer18.Size = New System.Drawing.Size(271, 97)
        Me.ShapeContainer18.TabIndex = 106
        Me.ShapeContainer18.TabStop = False
        '
        'RSPnl17
        '
        Me.RSPnl17.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.RSPnl17.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSPnl17.BorderColor = System.Drawing.Color.Red
        Me.RSPnl17.CornerRadius = 5
        Me.RSPnl17.Location = New System.Drawing.Point(7, 4)
        Me.RSPnl17.Name = "RSPnl17"
        Me.RSPnl17.Size = New System.Drawing.Size(256, 89)
        Me.RSPnl17.Visible = False
        '
        'PnlEmp15
        '
        Me.PnlEmp15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PnlEmp15.BackgroundImage = CType(resources.GetObject("PnlEmp15.BackgroundImage"), System.Drawing.Image)
        Me.PnlEmp15.Controls.Add(Me.LblCodEmpresa15)
        Me.PnlEmp15.Controls.Add(Me.LblCodEmp15)
        Me.PnlEmp15.Controls.Add(Me.LblNomeEmpresa15)
        Me.PnlEmp15.Controls.Add(Me.PBDelEmp15)
        Me.PnlEmp15.Controls.Add(Me.ShapeContainer19)
        Me.PnlEmp15.Cursor = System.Windows.Forms.Cursors.Default
        Me.PnlEmp15.Location = New System.Drawing.Point(2114, 127)
        Me.PnlEmp15.Name = "PnlEmp15"
        Me.PnlEmp15.Size = New System.Drawing.Size(271, 97)
        Me.PnlEmp15.TabIndex = 27
        Me.PnlEmp15.Visible = False
        '
        'LblCodEmpresa15
        '
        Me.LblCodEmpresa15.BackColor = System.Drawing.Color.White
        Me.LblCodEmpresa15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmpresa15.Location = New System.Drawing.Point(70, 58)
        Me.LblCodEmpresa15.Name = "LblCodEmpresa15"
        Me.LblCodEmpresa15.Size = New System.Drawing.Size(80, 20)
        Me.LblCodEmpresa15.TabIndex = 105
        Me.LblCodEmpresa15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCodEmp15
        '
        Me.LblCodEmp15.AutoSize = True
        Me.LblCodEmp15.BackColor = System.Drawing.Color.White
        Me.LblCodEmp15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmp15.Location = New System.Drawing.Point(18, 60)
        Me.LblCodEmp15.Name = "LblCodEmp15"
        Me.LblCodEmp15.Size = New System.Drawing.Size(46, 15)
        Me.LblCodEmp15.TabIndex = 103
        Me.LblCodEmp15.Text = "Código"
        '
        'LblNomeEmpresa15
        '
        Me.LblNomeEmpresa15.BackColor = System.Drawing.Color.White
        Me.LblNomeEmpresa15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomeEmpresa15.Location = New System.Drawing.Point(18, 20)
        Me.LblNomeEmpresa15.Name = "LblNomeEmpresa15"
        Me.LblNomeEmpresa15.Size = New System.Drawing.Size(205, 19)
        Me.LblNomeEmpresa15.TabIndex = 102
        Me.LblNomeEmpresa15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBDelEmp15
        '
        Me.PBDelEmp15.BackColor = System.Drawing.Color.White
        Me.PBDelEmp15.BackgroundImage = CType(resources.GetObject("PBDelEmp15.BackgroundImage"), System.Drawing.Image)
        Me.PBDelEmp15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBDelEmp15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDelEmp15.ErrorImage = Nothing
        Me.PBDelEmp15.Location = New System.Drawing.Point(228, 10)
        Me.PBDelEmp15.Name = "PBDelEmp15"
        Me.PBDelEmp15.Size = New System.Drawing.Size(27, 27)
        Me.PBDelEmp15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBDelEmp15.TabIndex = 101
        Me.PBDelEmp15.TabStop = False
        '
        'ShapeContainer19
        '
        Me.ShapeContainer19.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer19.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer19.Name = "ShapeContainer19"
        Me.ShapeContainer19.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSPnl15})
        Me.ShapeContainer19.Size = New System.Drawing.Size(271, 97)
        Me.ShapeContainer19.TabIndex = 106
        Me.ShapeContainer19.TabStop = False
        '
        'RSPnl15
        '
        Me.RSPnl15.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.RSPnl15.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSPnl15.BorderColor = System.Drawing.Color.Red
        Me.RSPnl15.CornerRadius = 5
        Me.RSPnl15.Location = New System.Drawing.Point(7, 4)
        Me.RSPnl15.Name = "RSPnl15"
        Me.RSPnl15.Size = New System.Drawing.Size(256, 89)
        Me.RSPnl15.Visible = False
        '
        'PnlEmp14
        '
        Me.PnlEmp14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PnlEmp14.BackgroundImage = CType(resources.GetObject("PnlEmp14.BackgroundImage"), System.Drawing.Image)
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
        'LblCodEmpresa14
        '
        Me.LblCodEmpresa14.BackColor = System.Drawing.Color.White
        Me.LblCodEmpresa14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmpresa14.Location = New System.Drawing.Point(70, 58)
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
        Me.LblCodEmp14.Location = New System.Drawing.Point(18, 59)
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
        Me.RSPnl14.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.RSPnl14.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSPnl14.BorderColor = System.Drawing.Color.Red
        Me.RSPnl14.CornerRadius = 5
        Me.RSPnl14.Location = New System.Drawing.Point(7, 4)
        Me.RSPnl14.Name = "RSPnl14"
        Me.RSPnl14.Size = New System.Drawing.Size(256, 89)
        Me.RSPnl14.Visible = False
        '
        'PnlEmp13
        '
        Me.PnlEmp13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PnlEmp13.BackgroundImage = CType(resources.GetObject("PnlEmp13.BackgroundImage"), System.Drawing.Image)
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
        'LblCodEmpresa13
        '
        Me.LblCodEmpresa13.BackColor = System.Drawing.Color.White
        Me.LblCodEmpresa13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmpresa13.Location = New System.Drawing.Point(70, 59)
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
        Me.LblCodEmp13.Location = New System.Drawing.Point(19, 60)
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
        Me.RSPnl13.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.RSPnl13.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSPnl13.BorderColor = System.Drawing.Color.Red
        Me.RSPnl13.CornerRadius = 5
        Me.RSPnl13.Location = New System.Drawing.Point(7, 4)
        Me.RSPnl13.Name = "RSPnl13"
        Me.RSPnl13.Size = New System.Drawing.Size(256, 89)
        Me.RSPnl13.Visible = False
        '
        'PnlEmp12
        '
        Me.PnlEmp12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PnlEmp12.BackgroundImage = CType(resources.GetObject("PnlEmp12.BackgroundImage"), System.Drawing.Image)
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
        'LblCodEmp12
        '
        Me.LblCodEmp12.AutoSize = True
        Me.LblCodEmp12.BackColor = System.Drawing.Color.White
        Me.LblCodEmp12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmp12.Location = New System.Drawing.Point(19, 59)
        Me.LblCodEmp12.Name = "LblCodEmp12"
        Me.LblCodEmp12.Size = New System.Drawing.Size(46, 15)
        Me.LblCodEmp12.TabIndex = 106
        Me.LblCodEmp12.Text = "Código"
        '
        'LblCodEmpresa12
        '
        Me.LblCodEmpresa12.BackColor = System.Drawing.Color.White
        Me.LblCodEmpresa12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmpresa12.Location = New System.Drawing.Point(70, 57)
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
        Me.RSPnl12.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.RSPnl12.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSPnl12.BorderColor = System.Drawing.Color.Red
        Me.RSPnl12.CornerRadius = 5
        Me.RSPnl12.Location = New System.Drawing.Point(7, 4)
        Me.RSPnl12.Name = "RSPnl12"
        Me.RSPnl12.Size = New System.Drawing.Size(256, 89)
        Me.RSPnl12.Visible = False
        '
        'PnlEmp10
        '
        Me.PnlEmp10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PnlEmp10.BackgroundImage = CType(resources.GetObject("PnlEmp10.BackgroundImage"), System.Drawing.Image)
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
        'LblCodEmpresa10
        '
        Me.LblCodEmpresa10.BackColor = System.Drawing.Color.White
        Me.LblCodEmpresa10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmpresa10.Location = New System.Drawing.Point(70, 58)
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
        Me.LblCodEmp10.Location = New System.Drawing.Point(18, 60)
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
        Me.RSPnl10.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.RSPnl10.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSPnl10.BorderColor = System.Drawing.Color.Red
        Me.RSPnl10.CornerRadius = 5
        Me.RSPnl10.Location = New System.Drawing.Point(7, 4)
        Me.RSPnl10.Name = "RSPnl10"
        Me.RSPnl10.Size = New System.Drawing.Size(256, 89)
        Me.RSPnl10.Visible = False
        '
        'PnlEmp11
        '
        Me.PnlEmp11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PnlEmp11.BackgroundImage = CType(resources.GetObject("PnlEmp11.BackgroundImage"), System.Drawing.Image)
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
        'LblCodEmpresa11
        '
        Me.LblCodEmpresa11.BackColor = System.Drawing.Color.White
        Me.LblCodEmpresa11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmpresa11.Location = New System.Drawing.Point(70, 58)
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
        Me.LblCodEmp11.Location = New System.Drawing.Point(18, 60)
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
        Me.RSPnl11.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.RSPnl11.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSPnl11.BorderColor = System.Drawing.Color.Red
        Me.RSPnl11.CornerRadius = 5
        Me.RSPnl11.Location = New System.Drawing.Point(7, 4)
        Me.RSPnl11.Name = "RSPnl11"
        Me.RSPnl11.Size = New System.Drawing.Size(256, 89)
        Me.RSPnl11.Visible = False
        '
        'PnlEmp9
        '
        Me.PnlEmp9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PnlEmp9.BackgroundImage = CType(resources.GetObject("PnlEmp9.BackgroundImage"), System.Drawing.Image)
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
        'LblCodEmpresa9
        '
        Me.LblCodEmpresa9.BackColor = System.Drawing.Color.White
        Me.LblCodEmpresa9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmpresa9.Location = New System.Drawing.Point(70, 58)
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
        Me.LblCodEmp9.Location = New System.Drawing.Point(18, 60)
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
        Me.RSPnl9.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.RSPnl9.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSPnl9.BorderColor = System.Drawing.Color.Red
        Me.RSPnl9.CornerRadius = 5
        Me.RSPnl9.Location = New System.Drawing.Point(7, 4)
        Me.RSPnl9.Name = "RSPnl9"
        Me.RSPnl9.Size = New System.Drawing.Size(256, 89)
        Me.RSPnl9.Visible = False
        '
        'PnlEmp8
        '
        Me.PnlEmp8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PnlEmp8.BackgroundImage = CType(resources.GetObject("PnlEmp8.BackgroundImage"), System.Drawing.Image)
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
        'LblCodEmpresa8
        '
        Me.LblCodEmpresa8.BackColor = System.Drawing.Color.White
        Me.LblCodEmpresa8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmpresa8.Location = New System.Drawing.Point(70, 57)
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
        Me.LblCodEmp8.Location = New System.Drawing.Point(18, 59)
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
        Me.RSPnl8.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.RSPnl8.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSPnl8.BorderColor = System.Drawing.Color.Red
        Me.RSPnl8.CornerRadius = 5
        Me.RSPnl8.Location = New System.Drawing.Point(7, 4)
        Me.RSPnl8.Name = "RSPnl8"
        Me.RSPnl8.Size = New System.Drawing.Size(256, 89)
        Me.RSPnl8.Visible = False
        '
        'PnlEmp7
        '
        Me.PnlEmp7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PnlEmp7.BackgroundImage = CType(resources.GetObject("PnlEmp7.BackgroundImage"), System.Drawing.Image)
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
        'LblCodEmpresa7
        '
        Me.LblCodEmpresa7.BackColor = System.Drawing.Color.White
        Me.LblCodEmpresa7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmpresa7.Location = New System.Drawing.Point(70, 58)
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
        Me.LblCodEmp7.Location = New System.Drawing.Point(19, 60)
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
        Me.RSPnl7.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.RSPnl7.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSPnl7.BorderColor = System.Drawing.Color.Red
        Me.RSPnl7.CornerRadius = 5
        Me.RSPnl7.Location = New System.Drawing.Point(7, 4)
        Me.RSPnl7.Name = "RSPnl7"
        Me.RSPnl7.Size = New System.Drawing.Size(256, 89)
        Me.RSPnl7.Visible = False
        '
        'PnlEmp6
        '
        Me.PnlEmp6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PnlEmp6.BackgroundImage = CType(resources.GetObject("PnlEmp6.BackgroundImage"), System.Drawing.Image)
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
        'LblCodEmpresa6
        '
        Me.LblCodEmpresa6.BackColor = System.Drawing.Color.White
        Me.LblCodEmpresa6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmpresa6.Location = New System.Drawing.Point(70, 57)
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
        Me.LblCodEmp6.Location = New System.Drawing.Point(18, 59)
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
        Me.RSPnl6.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.RSPnl6.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSPnl6.BorderColor = System.Drawing.Color.Red
        Me.RSPnl6.CornerRadius = 5
        Me.RSPnl6.Location = New System.Drawing.Point(7, 4)
        Me.RSPnl6.Name = "RSPnl6"
        Me.RSPnl6.Size = New System.Drawing.Size(256, 89)
        Me.RSPnl6.Visible = False
        '
        'PnlEmp4
        '
        Me.PnlEmp4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PnlEmp4.BackgroundImage = CType(resources.GetObject("PnlEmp4.BackgroundImage"), System.Drawing.Image)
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
        'LblCodEmpresa4
        '
        Me.LblCodEmpresa4.BackColor = System.Drawing.Color.White
        Me.LblCodEmpresa4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmpresa4.Location = New System.Drawing.Point(70, 57)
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
        Me.LblCodEmp4.Location = New System.Drawing.Point(18, 59)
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
        Me.ShapeContainer7.Size = New System.Drawing.Size(270, 97)
        Me.ShapeContainer7.TabIndex = 106
        Me.ShapeContainer7.TabStop = False
        '
        'RSPnl4
        '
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
        'LblCodEmpresa5
        '
        Me.LblCodEmpresa5.BackColor = System.Drawing.Color.White
        Me.LblCodEmpresa5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmpresa5.Location = New System.Drawing.Point(70, 55)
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
        Me.LblCodEmp5.Location = New System.Drawing.Point(18, 57)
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
        'LblCodEmpresa3
        '
        Me.LblCodEmpresa3.BackColor = System.Drawing.Color.White
        Me.LblCodEmpresa3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmpresa3.Location = New System.Drawing.Point(70, 57)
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
        Me.LblCodEmp3.Location = New System.Drawing.Point(18, 59)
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
        'LblCodEmpresa2
        '
        Me.LblCodEmpresa2.BackColor = System.Drawing.Color.White
        Me.LblCodEmpresa2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmpresa2.Location = New System.Drawing.Point(70, 57)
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
        Me.LblCodEmp2.Location = New System.Drawing.Point(18, 59)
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
        'LblCodEmpresa1
        '
        Me.LblCodEmpresa1.BackColor = System.Drawing.Color.White
        Me.LblCodEmpresa1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodEmpresa1.Location = New System.Drawing.Point(70, 55)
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
        Me.LblCodEmp1.Location = New System.Drawing.Point(17, 57)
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
        'DGVEmpresas
        '
        Me.DGVEmpresas.AllowUserToAddRows = False
        Me.DGVEmpresas.AllowUserToDeleteRows = False
        Me.DGVEmpresas.AllowUserToResizeColumns = False
        Me.DGVEmpresas.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGVEmpresas.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGVEmpresas.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGVEmpresas.BackgroundColor = System.Drawing.Color.White
        Me.DGVEmpresas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVEmpresas.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVEmpresas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGVEmpresas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVEmpresas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodEmpresa, Me.NomeEmpresa, Me.Column1})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVEmpresas.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGVEmpresas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVEmpresas.GridColor = System.Drawing.Color.White
        Me.DGVEmpresas.Location = New System.Drawing.Point(0, 87)
        Me.DGVEmpresas.Name = "DGVEmpresas"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVEmpresas.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DGVEmpresas.RowHeadersVisible = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.DGVEmpresas.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DGVEmpresas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVEmpresas.Size = New System.Drawing.Size(600, 390)
        Me.DGVEmpresas.TabIndex = 166
        Me.DGVEmpresas.TabStop = False
        '
        'CodEmpresa
        '
        Me.CodEmpresa.DataPropertyName = "CodEmpresa"
        Me.CodEmpresa.FillWeight = 53.80114!
        Me.CodEmpresa.HeaderText = "Código"
        Me.CodEmpresa.Name = "CodEmpresa"
        '
        'NomeEmpresa
        '
        Me.NomeEmpresa.DataPropertyName = "NomeEmpresa"
        Me.NomeEmpresa.FillWeight = 268.7292!
        Me.NomeEmpresa.HeaderText = "Descrição"
        Me.NomeEmpresa.Name = "NomeEmpresa"
        '
        'Column1
        '
        Me.Column1.FillWeight = 36.4441!
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Image = My.Resources.Resources.eliminar_12x12_Dark
        Me.Column1.Name = "Column1"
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
        Me.LblContador.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblContador.Location = New System.Drawing.Point(6, 3)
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
        Me.Panel6.Controls.Add(Me.PictureBox2)
        Me.Panel6.Controls.Add(Me.TxtProcurar)
        Me.Panel6.Controls.Add(Me.LblIndicacao)
        Me.Panel6.Controls.Add(Me.LblTexto)
        Me.Panel6.Controls.Add(Me.ShapeContainer2)
        Me.Panel6.Controls.Add(Me.PBGravarVermelho)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(600, 87)
        Me.Panel6.TabIndex = 160
        '
        'LblNovo
        '
        Me.LblNovo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblNovo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNovo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.LblNovo.Location = New System.Drawing.Point(529, 15)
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
        Me.LBLCDescricao.Location = New System.Drawing.Point(104, 6)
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
        Me.TxtProcurar.TabIndex = 94
        Me.TxtProcurar.TabStop = False
        Me.TxtProcurar.Text = "Pesquisar"
        '
        'LblIndicacao
        '
        Me.LblIndicacao.AutoSize = True
        Me.LblIndicacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIndicacao.Location = New System.Drawing.Point(6, 24)
        Me.LblIndicacao.Name = "LblIndicacao"
        Me.LblIndicacao.Size = New System.Drawing.Size(207, 15)
        Me.LblIndicacao.TabIndex = 2
        Me.LblIndicacao.Text = "Selecione a empresa para poder editar"
        '
        'LblTexto
        '
        Me.LblTexto.AutoSize = True
        Me.LblTexto.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTexto.Location = New System.Drawing.Point(6, 8)
        Me.LblTexto.Name = "LblTexto"
        Me.LblTexto.Size = New System.Drawing.Size(118, 17)
        Me.LblTexto.TabIndex = 0
        Me.LblTexto.Text = "Lista de Empresas"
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
        Me.PBGravarVermelho.BackgroundImage = My.Resources.Resources.Novo_Registo_Vermelho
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
        Me.Panel4.Controls.Add(Me.VScrollBar1)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel4.Location = New System.Drawing.Point(622, 41)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(22, 501)
        Me.Panel4.TabIndex = 100
        '
        'VScrollBar1
        '
        Me.VScrollBar1.Location = New System.Drawing.Point(4, 59)
        Me.VScrollBar1.Name = "VScrollBar1"
        Me.VScrollBar1.Size = New System.Drawing.Size(11, 383)
        Me.VScrollBar1.TabIndex = 1
        '
        'PnlDireito
        '
        Me.PnlDireito.Controls.Add(Me.Panel8)
        Me.PnlDireito.Controls.Add(Me.PnlSuperiorFamilia)
        Me.PnlDireito.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlDireito.Location = New System.Drawing.Point(644, 41)
        Me.PnlDireito.Name = "PnlDireito"
        Me.PnlDireito.Size = New System.Drawing.Size(534, 501)
        Me.PnlDireito.TabIndex = 161
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.Controls.Add(Me.Panel2)
        Me.Panel8.Controls.Add(Me.TxtCDecimais)
        Me.Panel8.Controls.Add(Me.TxtDescricao)
        Me.Panel8.Controls.Add(Me.TxtCodigo)
        Me.Panel8.Controls.Add(Me.PBMostrarFam)
        Me.Panel8.Controls.Add(Me.PBMostrarArt)
        Me.Panel8.Controls.Add(Me.ChkAtual)
        Me.Panel8.Controls.Add(Me.PBMostrarFamilias)
        Me.Panel8.Controls.Add(Me.CmbFamilias)
        Me.Panel8.Controls.Add(Me.PBMostrarArtigos)
        Me.Panel8.Controls.Add(Me.CmbArtigos)
        Me.Panel8.Controls.Add(Me.LblTamanhoCodigos)
        Me.Panel8.Controls.Add(Me.LblTFamilias)
        Me.Panel8.Controls.Add(Me.LblTArtigos)
        Me.Panel8.Controls.Add(Me.LblCDecimais)
        Me.Panel8.Controls.Add(Me.LblDescricao)
        Me.Panel8.Controls.Add(Me.LblCodigo)
        Me.Panel8.Controls.Add(Me.LblIndicaCampos)
        Me.Panel8.Controls.Add(Me.ShapeContainer3)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 59)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(534, 442)
        Me.Panel8.TabIndex = 163
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 418)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(534, 24)
        Me.Panel2.TabIndex = 165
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
        'TxtCDecimais
        '
        Me.TxtCDecimais.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtCDecimais.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtCDecimais.Enabled = False
        Me.TxtCDecimais.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCDecimais.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtCDecimais.Location = New System.Drawing.Point(20, 211)
        Me.TxtCDecimais.Name = "TxtCDecimais"
        Me.TxtCDecimais.Size = New System.Drawing.Size(167, 16)
        Me.TxtCDecimais.TabIndex = 102
        '
        'TxtDescricao
        '
        Me.TxtDescricao.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtDescricao.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtDescricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDescricao.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtDescricao.Location = New System.Drawing.Point(20, 138)
        Me.TxtDescricao.MaxLength = 50
        Me.TxtDescricao.Name = "TxtDescricao"
        Me.TxtDescricao.Size = New System.Drawing.Size(401, 16)
        Me.TxtDescricao.TabIndex = 101
        '
        'TxtCodigo
        '
        Me.TxtCodigo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtCodigo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtCodigo.Enabled = False
        Me.TxtCodigo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodigo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtCodigo.Location = New System.Drawing.Point(19, 68)
        Me.TxtCodigo.MaxLength = 10
        Me.TxtCodigo.Name = "TxtCodigo"
        Me.TxtCodigo.Size = New System.Drawing.Size(168, 16)
        Me.TxtCodigo.TabIndex = 100
        '
        'PBMostrarFam
        '
        Me.PBMostrarFam.BackColor = System.Drawing.Color.White
        Me.PBMostrarFam.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMostrarFam.Image = My.Resources.Resources.baixo_10x10
        Me.PBMostrarFam.Location = New System.Drawing.Point(173, 308)
        Me.PBMostrarFam.Name = "PBMostrarFam"
        Me.PBMostrarFam.Size = New System.Drawing.Size(22, 22)
        Me.PBMostrarFam.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMostrarFam.TabIndex = 115
        Me.PBMostrarFam.TabStop = False
        '
        'PBMostrarArt
        '
        Me.PBMostrarArt.BackColor = System.Drawing.Color.White
        Me.PBMostrarArt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMostrarArt.Image = My.Resources.Resources.baixo_10x10
        Me.PBMostrarArt.Location = New System.Drawing.Point(69, 308)
        Me.PBMostrarArt.Name = "PBMostrarArt"
        Me.PBMostrarArt.Size = New System.Drawing.Size(22, 22)
        Me.PBMostrarArt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMostrarArt.TabIndex = 114
        Me.PBMostrarArt.TabStop = False
        '
        'ChkAtual
        '
        Me.ChkAtual.AutoSize = True
        Me.ChkAtual.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkAtual.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkAtual.Location = New System.Drawing.Point(16, 355)
        Me.ChkAtual.Name = "ChkAtual"
        Me.ChkAtual.Size = New System.Drawing.Size(55, 19)
        Me.ChkAtual.TabIndex = 113
        Me.ChkAtual.Text = "Atual"
        Me.ChkAtual.UseVisualStyleBackColor = True
        Me.ChkAtual.Visible = False
        '
        'PBMostrarFamilias
        '
        Me.PBMostrarFamilias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PBMostrarFamilias.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMostrarFamilias.Image = CType(resources.GetObject("PBMostrarFamilias.Image"), System.Drawing.Image)
        Me.PBMostrarFamilias.Location = New System.Drawing.Point(173, 308)
        Me.PBMostrarFamilias.Name = "PBMostrarFamilias"
        Me.PBMostrarFamilias.Size = New System.Drawing.Size(22, 22)
        Me.PBMostrarFamilias.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMostrarFamilias.TabIndex = 112
        Me.PBMostrarFamilias.TabStop = False
        '
        'CmbFamilias
        '
        Me.CmbFamilias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CmbFamilias.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbFamilias.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbFamilias.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbFamilias.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6"})
        Me.CmbFamilias.Location = New System.Drawing.Point(120, 307)
        Me.CmbFamilias.Name = "CmbFamilias"
        Me.CmbFamilias.Size = New System.Drawing.Size(74, 21)
        Me.CmbFamilias.TabIndex = 111
        Me.CmbFamilias.Tag = ""
        '
        'PBMostrarArtigos
        '
        Me.PBMostrarArtigos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PBMostrarArtigos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBMostrarArtigos.Image = CType(resources.GetObject("PBMostrarArtigos.Image"), System.Drawing.Image)
        Me.PBMostrarArtigos.Location = New System.Drawing.Point(69, 308)
        Me.PBMostrarArtigos.Name = "PBMostrarArtigos"
        Me.PBMostrarArtigos.Size = New System.Drawing.Size(22, 22)
        Me.PBMostrarArtigos.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBMostrarArtigos.TabIndex = 110
        Me.PBMostrarArtigos.TabStop = False
        '
        'CmbArtigos
        '
        Me.CmbArtigos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CmbArtigos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbArtigos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbArtigos.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbArtigos.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CmbArtigos.Location = New System.Drawing.Point(17, 307)
        Me.CmbArtigos.Name = "CmbArtigos"
        Me.CmbArtigos.Size = New System.Drawing.Size(74, 21)
        Me.CmbArtigos.TabIndex = 109
        Me.CmbArtigos.Tag = ""
        '
        'LblTamanhoCodigos
        '
        Me.LblTamanhoCodigos.AutoSize = True
        Me.LblTamanhoCodigos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTamanhoCodigos.Location = New System.Drawing.Point(7, 257)
        Me.LblTamanhoCodigos.Name = "LblTamanhoCodigos"
        Me.LblTamanhoCodigos.Size = New System.Drawing.Size(125, 15)
        Me.LblTamanhoCodigos.TabIndex = 108
        Me.LblTamanhoCodigos.Text = "Tamanho dos Códigos"
        '
        'LblTFamilias
        '
        Me.LblTFamilias.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTFamilias.Location = New System.Drawing.Point(118, 288)
        Me.LblTFamilias.Name = "LblTFamilias"
        Me.LblTFamilias.Size = New System.Drawing.Size(69, 15)
        Me.LblTFamilias.TabIndex = 104
        Me.LblTFamilias.Text = "Famílias"
        '
        'LblTArtigos
        '
        Me.LblTArtigos.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTArtigos.Location = New System.Drawing.Point(11, 288)
        Me.LblTArtigos.Name = "LblTArtigos"
        Me.LblTArtigos.Size = New System.Drawing.Size(67, 15)
        Me.LblTArtigos.TabIndex = 103
        Me.LblTArtigos.Text = "Artigos"
        '
        'LblCDecimais
        '
        Me.LblCDecimais.AutoSize = True
        Me.LblCDecimais.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCDecimais.Location = New System.Drawing.Point(11, 184)
        Me.LblCDecimais.Name = "LblCDecimais"
        Me.LblCDecimais.Size = New System.Drawing.Size(113, 13)
        Me.LblCDecimais.TabIndex = 7
        Me.LblCDecimais.Text = "C. Decimais do Preço"
        '
        'LblDescricao
        '
        Me.LblDescricao.AutoSize = True
        Me.LblDescricao.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescricao.Location = New System.Drawing.Point(10, 115)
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
        Me.LblIndicaCampos.Size = New System.Drawing.Size(367, 17)
        Me.LblIndicaCampos.TabIndex = 3
        Me.LblIndicaCampos.Text = "Preencha os campos que se seguem para editar a empresa"
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSCMBArtigos, Me.RSCMBFamilias, Me.RSCDecimais, Me.RSDescricao, Me.RSCodigo, Me.RSCMBFamilias2, Me.RSCMBArtigos2, Me.RSCDecimais2, Me.RSDescricao2, Me.RSCodigo2})
        Me.ShapeContainer3.Size = New System.Drawing.Size(534, 442)
        Me.ShapeContainer3.TabIndex = 4
        Me.ShapeContainer3.TabStop = False
        '
        'RSCMBArtigos
        '
        Me.RSCMBArtigos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSCMBArtigos.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSCMBArtigos.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSCMBArtigos.CornerRadius = 5
        Me.RSCMBArtigos.Location = New System.Drawing.Point(12, 303)
        Me.RSCMBArtigos.Name = "RSCMBArtigos"
        Me.RSCMBArtigos.Size = New System.Drawing.Size(89, 33)
        '
        'RSCMBFamilias
        '
        Me.RSCMBFamilias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSCMBFamilias.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSCMBFamilias.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSCMBFamilias.CornerRadius = 5
        Me.RSCMBFamilias.Location = New System.Drawing.Point(115, 302)
        Me.RSCMBFamilias.Name = "RSCMBFamilias"
        Me.RSCMBFamilias.Size = New System.Drawing.Size(87, 34)
        '
        'RSCDecimais
        '
        Me.RSCDecimais.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSCDecimais.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSCDecimais.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSCDecimais.CornerRadius = 5
        Me.RSCDecimais.Location = New System.Drawing.Point(12, 203)
        Me.RSCDecimais.Name = "RSCDecimais"
        Me.RSCDecimais.Size = New System.Drawing.Size(190, 31)
        '
        'RSDescricao
        '
        Me.RSDescricao.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSDescricao.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSDescricao.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSDescricao.CornerRadius = 5
        Me.RSDescricao.Location = New System.Drawing.Point(12, 130)
        Me.RSDescricao.Name = "RSDescricao"
        Me.RSDescricao.Size = New System.Drawing.Size(415, 32)
        '
        'RSCodigo
        '
        Me.RSCodigo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RSCodigo.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSCodigo.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RSCodigo.CornerRadius = 5
        Me.RSCodigo.Location = New System.Drawing.Point(14, 60)
        Me.RSCodigo.Name = "RSCodigo"
        Me.RSCodigo.Size = New System.Drawing.Size(181, 32)
        '
        'RSCMBFamilias2
        '
        Me.RSCMBFamilias2.BackColor = System.Drawing.Color.White
        Me.RSCMBFamilias2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSCMBFamilias2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSCMBFamilias2.CornerRadius = 5
        Me.RSCMBFamilias2.Location = New System.Drawing.Point(115, 303)
        Me.RSCMBFamilias2.Name = "RSCMBFamilias2"
        Me.RSCMBFamilias2.Size = New System.Drawing.Size(83, 32)
        Me.RSCMBFamilias2.Visible = False
        '
        'RSCMBArtigos2
        '
        Me.RSCMBArtigos2.BackColor = System.Drawing.Color.White
        Me.RSCMBArtigos2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSCMBArtigos2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSCMBArtigos2.CornerRadius = 5
        Me.RSCMBArtigos2.Location = New System.Drawing.Point(13, 303)
        Me.RSCMBArtigos2.Name = "RSCMBArtigos2"
        Me.RSCMBArtigos2.Size = New System.Drawing.Size(85, 32)
        Me.RSCMBArtigos2.Visible = False
        '
        'RSCDecimais2
        '
        Me.RSCDecimais2.BackColor = System.Drawing.Color.White
        Me.RSCDecimais2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSCDecimais2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSCDecimais2.CornerRadius = 5
        Me.RSCDecimais2.Location = New System.Drawing.Point(12, 203)
        Me.RSCDecimais2.Name = "RSCDecimais2"
        Me.RSCDecimais2.Size = New System.Drawing.Size(188, 30)
        Me.RSCDecimais2.Visible = False
        '
        'RSDescricao2
        '
        Me.RSDescricao2.BackColor = System.Drawing.Color.White
        Me.RSDescricao2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSDescricao2.BorderColor = System.Drawing.Color.Gainsboro
        Me.RSDescricao2.CornerRadius = 5
        Me.RSDescricao2.Location = New System.Drawing.Point(12, 130)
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
        Me.RSCodigo2.Location = New System.Drawing.Point(14, 60)
        Me.RSCodigo2.Name = "RSCodigo2"
        Me.RSCodigo2.Size = New System.Drawing.Size(180, 31)
        Me.RSCodigo2.Visible = False
        '
        'PnlSuperiorFamilia
        '
        Me.PnlSuperiorFamilia.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.PnlSuperiorFamilia.Controls.Add(Me.PBCancela)
        Me.PnlSuperiorFamilia.Controls.Add(Me.LblCancela)
        Me.PnlSuperiorFamilia.Controls.Add(Me.PBGrava)
        Me.PnlSuperiorFamilia.Controls.Add(Me.LblGravar)
        Me.PnlSuperiorFamilia.Controls.Add(Me.LblEmpresasEsq)
        Me.PnlSuperiorFamilia.Controls.Add(Me.ShapeContainer1)
        Me.PnlSuperiorFamilia.Controls.Add(Me.PBAllEmpresas)
        Me.PnlSuperiorFamilia.Controls.Add(Me.PictureBox1)
        Me.PnlSuperiorFamilia.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperiorFamilia.Location = New System.Drawing.Point(0, 0)
        Me.PnlSuperiorFamilia.Name = "PnlSuperiorFamilia"
        Me.PnlSuperiorFamilia.Size = New System.Drawing.Size(534, 59)
        Me.PnlSuperiorFamilia.TabIndex = 162
        '
        'PBCancela
        '
        Me.PBCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBCancela.BackColor = System.Drawing.Color.White
        Me.PBCancela.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBCancela.ErrorImage = Nothing
        Me.PBCancela.Image = My.Resources.Resources.cancelar_12x12
        Me.PBCancela.Location = New System.Drawing.Point(320, 18)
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
        Me.LblCancela.Location = New System.Drawing.Point(344, 19)
        Me.LblCancela.Name = "LblCancela"
        Me.LblCancela.Size = New System.Drawing.Size(70, 19)
        Me.LblCancela.TabIndex = 200
        Me.LblCancela.Text = "CANCELAR"
        Me.LblCancela.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblCancela.Visible = False
        '
        'PBGrava
        '
        Me.PBGrava.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBGrava.BackColor = System.Drawing.Color.White
        Me.PBGrava.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBGrava.ErrorImage = Nothing
        Me.PBGrava.Image = My.Resources.Resources.gravar_16x16
        Me.PBGrava.Location = New System.Drawing.Point(432, 18)
        Me.PBGrava.Name = "PBGrava"
        Me.PBGrava.Size = New System.Drawing.Size(20, 20)
        Me.PBGrava.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBGrava.TabIndex = 171
        Me.PBGrava.TabStop = False
        Me.PBGrava.Visible = False
        '
        'LblGravar
        '
        Me.LblGravar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblGravar.BackColor = System.Drawing.Color.White
        Me.LblGravar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblGravar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblGravar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.LblGravar.Location = New System.Drawing.Point(456, 18)
        Me.LblGravar.Name = "LblGravar"
        Me.LblGravar.Size = New System.Drawing.Size(54, 19)
        Me.LblGravar.TabIndex = 165
        Me.LblGravar.Text = "GRAVAR"
        Me.LblGravar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblGravar.Visible = False
        '
        'LblEmpresasEsq
        '
        Me.LblEmpresasEsq.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.LblEmpresasEsq.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEmpresasEsq.ForeColor = System.Drawing.Color.White
        Me.LblEmpresasEsq.Location = New System.Drawing.Point(6, 15)
        Me.LblEmpresasEsq.Name = "LblEmpresasEsq"
        Me.LblEmpresasEsq.Size = New System.Drawing.Size(149, 22)
        Me.LblEmpresasEsq.TabIndex = 100
        Me.LblEmpresasEsq.Text = "Empresas"
        Me.LblEmpresasEsq.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSGravar, Me.RSCancelar})
        Me.ShapeContainer1.Size = New System.Drawing.Size(534, 59)
        Me.ShapeContainer1.TabIndex = 101
        Me.ShapeContainer1.TabStop = False
        '
        'RSGravar
        '
        Me.RSGravar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSGravar.BackColor = System.Drawing.Color.White
        Me.RSGravar.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSGravar.BorderColor = System.Drawing.Color.White
        Me.RSGravar.CornerRadius = 4
        Me.RSGravar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RSGravar.Location = New System.Drawing.Point(425, 10)
        Me.RSGravar.Name = "RSGravar"
        Me.RSGravar.Size = New System.Drawing.Size(93, 35)
        Me.RSGravar.Visible = False
        '
        'RSCancelar
        '
        Me.RSCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSCancelar.BackColor = System.Drawing.Color.White
        Me.RSCancelar.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RSCancelar.BorderColor = System.Drawing.Color.White
        Me.RSCancelar.CornerRadius = 5
        Me.RSCancelar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RSCancelar.Location = New System.Drawing.Point(316, 10)
        Me.RSCancelar.Name = "RSCancelar"
        Me.RSCancelar.Size = New System.Drawing.Size(103, 35)
        Me.RSCancelar.Visible = False
        '
        'PBAllEmpresas
        '
        Me.PBAllEmpresas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBAllEmpresas.BackColor = System.Drawing.Color.White
        Me.PBAllEmpresas.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBAllEmpresas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBAllEmpresas.Location = New System.Drawing.Point(425, 10)
        Me.PBAllEmpresas.Name = "PBAllEmpresas"
        Me.PBAllEmpresas.Size = New System.Drawing.Size(93, 35)
        Me.PBAllEmpresas.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBAllEmpresas.TabIndex = 202
        Me.PBAllEmpresas.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Location = New System.Drawing.Point(316, 10)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(103, 35)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 203
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'Panel7
        '
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel7.Location = New System.Drawing.Point(1178, 41)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(22, 501)
        Me.Panel7.TabIndex = 162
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
        Me.PnlMsg.Location = New System.Drawing.Point(437, 206)
        Me.PnlMsg.Name = "PnlMsg"
        Me.PnlMsg.Size = New System.Drawing.Size(403, 188)
        Me.PnlMsg.TabIndex = 168
        Me.PnlMsg.Visible = False
        '
        'lblMsg
        '
        Me.lblMsg.BackColor = System.Drawing.Color.White
        Me.lblMsg.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.lblSuperior.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.BtnCancelar.Location = New System.Drawing.Point(22, 142)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.Size = New System.Drawing.Size(102, 30)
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
        Me.ShapeContainer22.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape11, Me.RSBorderForm, Me.RectangleShape12})
        Me.ShapeContainer22.Size = New System.Drawing.Size(403, 188)
        Me.ShapeContainer22.TabIndex = 209
        Me.ShapeContainer22.TabStop = False
        '
        'RectangleShape11
        '
        Me.RectangleShape11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RectangleShape11.Location = New System.Drawing.Point(1, 30)
        Me.RectangleShape11.Name = "RectangleShape3"
        Me.RectangleShape11.Size = New System.Drawing.Size(400, 0)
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
        'RectangleShape12
        '
        Me.RectangleShape12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RectangleShape12.Location = New System.Drawing.Point(1, 30)
        Me.RectangleShape12.Name = "RectangleShape2"
        Me.RectangleShape12.Size = New System.Drawing.Size(397, 0)
        '
        'Panel3
        '
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(0, 41)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(22, 559)
        Me.Panel3.TabIndex = 97
        '
        'FrmEmpresasV2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1200, 600)
        Me.Controls.Add(Me.PnlMsg)
        Me.Controls.Add(Me.PnlDireito)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.PnlEsqPrincipal)
        Me.Controls.Add(Me.PnlSuperiorBlack)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.PnlSuperior)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmEmpresasV2"
        Me.Text = "CYRELIN"
        Me.PnlSuperior.ResumeLayout(False)
        Me.PnlSuperiorBlack.ResumeLayout(False)
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBReceber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEnviar, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.DGVEmpresas, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.PBMostrarFam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMostrarArt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMostrarFamilias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMostrarArtigos, System.ComponentModel.ISupportInitialize).EndInit()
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

End Class
