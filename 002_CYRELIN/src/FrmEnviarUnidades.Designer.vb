<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEnviarUnidades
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.PnlSuperior = New System.Windows.Forms.Panel()
        Me.LblNome = New System.Windows.Forms.Label()
        Me.PnlSelecao = New System.Windows.Forms.Panel()
        Me.LblProgressoEnvio = New System.Windows.Forms.Label()
        Me.Lbl3 = New System.Windows.Forms.Label()
        Me.Lbl2 = New System.Windows.Forms.Label()
        Me.LblSelecionar = New System.Windows.Forms.Label()
        Me.LblSelecTaxas = New System.Windows.Forms.Label()
        Me.Lbl1 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.OvalShape2 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OS1 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape1 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PBChkGrey = New System.Windows.Forms.PictureBox()
        Me.PBChkVer = New System.Windows.Forms.PictureBox()
        Me.PBEditados = New System.Windows.Forms.PictureBox()
        Me.PBTodos = New System.Windows.Forms.PictureBox()
        Me.LblEditados = New System.Windows.Forms.Label()
        Me.LblTodos = New System.Windows.Forms.Label()
        Me.ChKTodos = New System.Windows.Forms.CheckBox()
        Me.LBLCDescricao = New System.Windows.Forms.Label()
        Me.LblCCodigo = New System.Windows.Forms.Label()
        Me.PBApagarPesquisa = New System.Windows.Forms.PictureBox()
        Me.PBLupa = New System.Windows.Forms.PictureBox()
        Me.TxtProcurarUnidades = New System.Windows.Forms.TextBox()
        Me.LblIndicacao = New System.Windows.Forms.Label()
        Me.LblTexto = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PnlSuperiorBlack = New System.Windows.Forms.Panel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.LblProximo = New System.Windows.Forms.Label()
        Me.PBEnviar = New System.Windows.Forms.PictureBox()
        Me.LblVoltar = New System.Windows.Forms.Label()
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RSEnviarVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RSCancelarVer = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PBCancelar = New System.Windows.Forms.PictureBox()
        Me.PnlEsquerdo = New System.Windows.Forms.Panel()
        Me.DGVUnidades = New System.Windows.Forms.DataGridView()
        Me.Selected = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodEmpresa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Enviar = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Numero = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Descricao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CasasDecimais = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.PBEditadoImg = New System.Windows.Forms.PictureBox()
        Me.LblLegenda = New System.Windows.Forms.Label()
        Me.LblContador = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.PnlSuperior.SuspendLayout()
        Me.PnlSelecao.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PBChkGrey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBChkVer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEditados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBTodos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBApagarPesquisa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBLupa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlSuperiorBlack.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEnviar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEsquerdo.SuspendLayout()
        CType(Me.DGVUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel16.SuspendLayout()
        CType(Me.PBEditadoImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.Location = New System.Drawing.Point(1178, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(22, 600)
        Me.Panel5.TabIndex = 167
        '
        'PnlSuperior
        '
        Me.PnlSuperior.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.PnlSuperior.Controls.Add(Me.LblNome)
        Me.PnlSuperior.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperior.Location = New System.Drawing.Point(22, 0)
        Me.PnlSuperior.Name = "PnlSuperior"
        Me.PnlSuperior.Size = New System.Drawing.Size(1156, 41)
        Me.PnlSuperior.TabIndex = 168
        '
        'LblNome
        '
        Me.LblNome.BackColor = System.Drawing.Color.Transparent
        Me.LblNome.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNome.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LblNome.Location = New System.Drawing.Point(12, 7)
        Me.LblNome.Name = "LblNome"
        Me.LblNome.Size = New System.Drawing.Size(218, 29)
        Me.LblNome.TabIndex = 91
        Me.LblNome.Text = "ENVIAR UNIDADES"
        Me.LblNome.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PnlSelecao
        '
        Me.PnlSelecao.BackColor = System.Drawing.Color.White
        Me.PnlSelecao.Controls.Add(Me.LblProgressoEnvio)
        Me.PnlSelecao.Controls.Add(Me.Lbl3)
        Me.PnlSelecao.Controls.Add(Me.Lbl2)
        Me.PnlSelecao.Controls.Add(Me.LblSelecionar)
        Me.PnlSelecao.Controls.Add(Me.LblSelecTaxas)
        Me.PnlSelecao.Controls.Add(Me.Lbl1)
        Me.PnlSelecao.Controls.Add(Me.ShapeContainer1)
        Me.PnlSelecao.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSelecao.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PnlSelecao.Location = New System.Drawing.Point(22, 41)
        Me.PnlSelecao.Name = "PnlSelecao"
        Me.PnlSelecao.Size = New System.Drawing.Size(1156, 67)
        Me.PnlSelecao.TabIndex = 169
        '
        'LblProgressoEnvio
        '
        Me.LblProgressoEnvio.AutoSize = True
        Me.LblProgressoEnvio.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblProgressoEnvio.ForeColor = System.Drawing.Color.Silver
        Me.LblProgressoEnvio.Location = New System.Drawing.Point(545, 23)
        Me.LblProgressoEnvio.Name = "LblProgressoEnvio"
        Me.LblProgressoEnvio.Size = New System.Drawing.Size(127, 17)
        Me.LblProgressoEnvio.TabIndex = 6
        Me.LblProgressoEnvio.Text = "Progresso do Envio"
        '
        'Lbl3
        '
        Me.Lbl3.AutoSize = True
        Me.Lbl3.BackColor = System.Drawing.Color.White
        Me.Lbl3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl3.ForeColor = System.Drawing.Color.Silver
        Me.Lbl3.Location = New System.Drawing.Point(505, 21)
        Me.Lbl3.Name = "Lbl3"
        Me.Lbl3.Size = New System.Drawing.Size(15, 17)
        Me.Lbl3.TabIndex = 5
        Me.Lbl3.Text = "3"
        '
        'Lbl2
        '
        Me.Lbl2.AutoSize = True
        Me.Lbl2.BackColor = System.Drawing.Color.White
        Me.Lbl2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl2.ForeColor = System.Drawing.Color.Silver
        Me.Lbl2.Location = New System.Drawing.Point(276, 22)
        Me.Lbl2.Name = "Lbl2"
        Me.Lbl2.Size = New System.Drawing.Size(15, 17)
        Me.Lbl2.TabIndex = 4
        Me.Lbl2.Text = "2"
        '
        'LblSelecionar
        '
        Me.LblSelecionar.AutoSize = True
        Me.LblSelecionar.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSelecionar.ForeColor = System.Drawing.Color.Silver
        Me.LblSelecionar.Location = New System.Drawing.Point(319, 24)
        Me.LblSelecionar.Name = "LblSelecionar"
        Me.LblSelecionar.Size = New System.Drawing.Size(107, 17)
        Me.LblSelecionar.TabIndex = 3
        Me.LblSelecionar.Text = "Selecionar Lojas"
        '
        'LblSelecTaxas
        '
        Me.LblSelecTaxas.AutoSize = True
        Me.LblSelecTaxas.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSelecTaxas.Location = New System.Drawing.Point(81, 24)
        Me.LblSelecTaxas.Name = "LblSelecTaxas"
        Me.LblSelecTaxas.Size = New System.Drawing.Size(109, 17)
        Me.LblSelecTaxas.TabIndex = 2
        Me.LblSelecTaxas.Text = "Selecionar Unidades"
        '
        'Lbl1
        '
        Me.Lbl1.AutoSize = True
        Me.Lbl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Lbl1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl1.ForeColor = System.Drawing.Color.White
        Me.Lbl1.Location = New System.Drawing.Point(39, 23)
        Me.Lbl1.Name = "Lbl1"
        Me.Lbl1.Size = New System.Drawing.Size(15, 17)
        Me.Lbl1.TabIndex = 1
        Me.Lbl1.Text = "1"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.OvalShape2, Me.OS1, Me.OvalShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1156, 67)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'OvalShape2
        '
        Me.OvalShape2.BackColor = System.Drawing.Color.White
        Me.OvalShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2.BorderColor = System.Drawing.Color.Gainsboro
        Me.OvalShape2.Location = New System.Drawing.Point(490, 8)
        Me.OvalShape2.Name = "OvalShape2"
        Me.OvalShape2.Size = New System.Drawing.Size(43, 41)
        '
        'OS1
        '
        Me.OS1.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.OS1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OS1.BorderColor = System.Drawing.Color.Gainsboro
        Me.OS1.Location = New System.Drawing.Point(24, 10)
        Me.OS1.Name = "OS1"
        Me.OS1.Size = New System.Drawing.Size(43, 41)
        '
        'OvalShape1
        '
        Me.OvalShape1.BackColor = System.Drawing.Color.White
        Me.OvalShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape1.BorderColor = System.Drawing.Color.Gainsboro
        Me.OvalShape1.Location = New System.Drawing.Point(261, 10)
        Me.OvalShape1.Name = "OvalShape1"
        Me.OvalShape1.Size = New System.Drawing.Size(43, 41)
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(22, 108)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1156, 24)
        Me.Panel2.TabIndex = 170
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(22, 600)
        Me.Panel3.TabIndex = 99
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.PBChkGrey)
        Me.Panel1.Controls.Add(Me.PBChkVer)
        Me.Panel1.Controls.Add(Me.PBEditados)
        Me.Panel1.Controls.Add(Me.PBTodos)
        Me.Panel1.Controls.Add(Me.LblEditados)
        Me.Panel1.Controls.Add(Me.LblTodos)
        Me.Panel1.Controls.Add(Me.ChKTodos)
        Me.Panel1.Controls.Add(Me.LBLCDescricao)
        Me.Panel1.Controls.Add(Me.LblCCodigo)
        Me.Panel1.Controls.Add(Me.PBApagarPesquisa)
        Me.Panel1.Controls.Add(Me.PBLupa)
        Me.Panel1.Controls.Add(Me.TxtProcurarUnidades)
        Me.Panel1.Controls.Add(Me.LblIndicacao)
        Me.Panel1.Controls.Add(Me.LblTexto)
        Me.Panel1.Controls.Add(Me.ShapeContainer2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(22, 132)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1156, 94)
        Me.Panel1.TabIndex = 171
        '
        'PBChkGrey
        '
        Me.PBChkGrey.BackColor = System.Drawing.Color.White
        Me.PBChkGrey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBChkGrey.ErrorImage = Nothing
        Me.PBChkGrey.Location = New System.Drawing.Point(33, 66)
        Me.PBChkGrey.Name = "PBChkGrey"
        Me.PBChkGrey.Size = New System.Drawing.Size(20, 20)
        Me.PBChkGrey.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBChkGrey.TabIndex = 175
        Me.PBChkGrey.TabStop = False
        '
        'PBChkVer
        '
        Me.PBChkVer.BackColor = System.Drawing.Color.White
        Me.PBChkVer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBChkVer.ErrorImage = Nothing
        Me.PBChkVer.Location = New System.Drawing.Point(33, 66)
        Me.PBChkVer.Name = "PBChkVer"
        Me.PBChkVer.Size = New System.Drawing.Size(20, 20)
        Me.PBChkVer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBChkVer.TabIndex = 174
        Me.PBChkVer.TabStop = False
        Me.PBChkVer.Visible = False
        '
        'PBEditados
        '
        Me.PBEditados.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBEditados.BackColor = System.Drawing.Color.White
        Me.PBEditados.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBEditados.ErrorImage = Nothing
        Me.PBEditados.Location = New System.Drawing.Point(986, 67)
        Me.PBEditados.Name = "PBEditados"
        Me.PBEditados.Size = New System.Drawing.Size(20, 20)
        Me.PBEditados.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBEditados.TabIndex = 173
        Me.PBEditados.TabStop = False
        Me.PBEditados.Visible = False
        '
        'PBTodos
        '
        Me.PBTodos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBTodos.BackColor = System.Drawing.Color.White
        Me.PBTodos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBTodos.ErrorImage = Nothing
        Me.PBTodos.Location = New System.Drawing.Point(986, 67)
        Me.PBTodos.Name = "PBTodos"
        Me.PBTodos.Size = New System.Drawing.Size(20, 20)
        Me.PBTodos.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBTodos.TabIndex = 172
        Me.PBTodos.TabStop = False
        '
        'LblEditados
        '
        Me.LblEditados.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblEditados.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblEditados.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LblEditados.ForeColor = System.Drawing.Color.Silver
        Me.LblEditados.Location = New System.Drawing.Point(1009, 68)
        Me.LblEditados.Name = "LblEditados"
        Me.LblEditados.Size = New System.Drawing.Size(139, 19)
        Me.LblEditados.TabIndex = 105
        Me.LblEditados.Text = "Editados/Selecionados"
        Me.LblEditados.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTodos
        '
        Me.LblTodos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblTodos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblTodos.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTodos.Location = New System.Drawing.Point(928, 67)
        Me.LblTodos.Name = "LblTodos"
        Me.LblTodos.Size = New System.Drawing.Size(53, 19)
        Me.LblTodos.TabIndex = 104
        Me.LblTodos.Text = "Todos"
        Me.LblTodos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ChKTodos
        '
        Me.ChKTodos.AutoSize = True
        Me.ChKTodos.Location = New System.Drawing.Point(261, 31)
        Me.ChKTodos.Name = "ChKTodos"
        Me.ChKTodos.Size = New System.Drawing.Size(15, 14)
        Me.ChKTodos.TabIndex = 103
        Me.ChKTodos.UseVisualStyleBackColor = True
        Me.ChKTodos.Visible = False
        '
        'LBLCDescricao
        '
        Me.LBLCDescricao.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLCDescricao.Location = New System.Drawing.Point(212, 67)
        Me.LBLCDescricao.Name = "LBLCDescricao"
        Me.LBLCDescricao.Size = New System.Drawing.Size(372, 19)
        Me.LBLCDescricao.TabIndex = 102
        Me.LBLCDescricao.Text = "Descrição"
        Me.LBLCDescricao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCCodigo
        '
        Me.LblCCodigo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCCodigo.Location = New System.Drawing.Point(112, 67)
        Me.LblCCodigo.Name = "LblCCodigo"
        Me.LblCCodigo.Size = New System.Drawing.Size(91, 19)
        Me.LblCCodigo.TabIndex = 101
        Me.LblCCodigo.Text = "Código"
        Me.LblCCodigo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBApagarPesquisa
        '
        Me.PBApagarPesquisa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBApagarPesquisa.BackColor = System.Drawing.Color.White
        Me.PBApagarPesquisa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBApagarPesquisa.ErrorImage = Nothing
        Me.PBApagarPesquisa.Location = New System.Drawing.Point(1111, 15)
        Me.PBApagarPesquisa.Name = "PBApagarPesquisa"
        Me.PBApagarPesquisa.Size = New System.Drawing.Size(27, 27)
        Me.PBApagarPesquisa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBApagarPesquisa.TabIndex = 99
        Me.PBApagarPesquisa.TabStop = False
        Me.PBApagarPesquisa.Visible = False
        '
        'PBLupa
        '
        Me.PBLupa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBLupa.BackColor = System.Drawing.Color.White
        Me.PBLupa.Location = New System.Drawing.Point(976, 15)
        Me.PBLupa.Name = "PBLupa"
        Me.PBLupa.Size = New System.Drawing.Size(30, 27)
        Me.PBLupa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBLupa.TabIndex = 98
        Me.PBLupa.TabStop = False
        '
        'TxtProcurarUnidades
        '
        Me.TxtProcurarUnidades.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtProcurarUnidades.BackColor = System.Drawing.Color.White
        Me.TxtProcurarUnidades.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtProcurarUnidades.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtProcurarUnidades.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.TxtProcurarUnidades.Location = New System.Drawing.Point(1009, 21)
        Me.TxtProcurarUnidades.Name = "TxtProcurarUnidades"
        Me.TxtProcurarUnidades.Size = New System.Drawing.Size(97, 15)
        Me.TxtProcurarUnidades.TabIndex = 97
        Me.TxtProcurarUnidades.Text = "Pesquisar"
        '
        'LblIndicacao
        '
        Me.LblIndicacao.AutoSize = True
        Me.LblIndicacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIndicacao.Location = New System.Drawing.Point(20, 30)
        Me.LblIndicacao.Name = "LblIndicacao"
        Me.LblIndicacao.Size = New System.Drawing.Size(161, 15)
        Me.LblIndicacao.TabIndex = 4
        Me.LblIndicacao.Text = "Selecione as unidades para enviar"
        '
        'LblTexto
        '
        Me.LblTexto.AutoSize = True
        Me.LblTexto.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTexto.Location = New System.Drawing.Point(20, 9)
        Me.LblTexto.Name = "LblTexto"
        Me.LblTexto.Size = New System.Drawing.Size(106, 20)
        Me.LblTexto.TabIndex = 3
        Me.LblTexto.Text = "Lista de Unidades"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape7})
        Me.ShapeContainer2.Size = New System.Drawing.Size(1156, 94)
        Me.ShapeContainer2.TabIndex = 100
        Me.ShapeContainer2.TabStop = False
        '
        'RectangleShape7
        '
        Me.RectangleShape7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RectangleShape7.BackColor = System.Drawing.Color.White
        Me.RectangleShape7.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape7.BorderColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape7.CornerRadius = 5
        Me.RectangleShape7.Location = New System.Drawing.Point(969, 12)
        Me.RectangleShape7.Name = "RectangleShape7"
        Me.RectangleShape7.Size = New System.Drawing.Size(172, 32)
        '
        'PnlSuperiorBlack
        '
        Me.PnlSuperiorBlack.BackColor = System.Drawing.Color.White
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox4)
        Me.PnlSuperiorBlack.Controls.Add(Me.PictureBox9)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblProximo)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBEnviar)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblVoltar)
        Me.PnlSuperiorBlack.Controls.Add(Me.ShapeContainer5)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBCancelar)
        Me.PnlSuperiorBlack.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlSuperiorBlack.Location = New System.Drawing.Point(22, 542)
        Me.PnlSuperiorBlack.Name = "PnlSuperiorBlack"
        Me.PnlSuperiorBlack.Size = New System.Drawing.Size(1156, 58)
        Me.PnlSuperiorBlack.TabIndex = 172
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.ErrorImage = Nothing
        Me.PictureBox4.Image = My.Resources.Resources.voltar_1_16x16
        Me.PictureBox4.Location = New System.Drawing.Point(22, 19)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(30, 20)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox4.TabIndex = 97
        Me.PictureBox4.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox9.BackColor = System.Drawing.Color.White
        Me.PictureBox9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox9.ErrorImage = Nothing
        Me.PictureBox9.Location = New System.Drawing.Point(1000, 19)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(30, 20)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox9.TabIndex = 171
        Me.PictureBox9.TabStop = False
        '
        'LblProximo
        '
        Me.LblProximo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblProximo.BackColor = System.Drawing.Color.White
        Me.LblProximo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblProximo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblProximo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.LblProximo.Location = New System.Drawing.Point(1027, 18)
        Me.LblProximo.Name = "LblProximo"
        Me.LblProximo.Size = New System.Drawing.Size(106, 20)
        Me.LblProximo.TabIndex = 168
        Me.LblProximo.Text = "PRÓXIMO PASSO"
        Me.LblProximo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PBEnviar
        '
        Me.PBEnviar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBEnviar.BackColor = System.Drawing.Color.White
        Me.PBEnviar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PBEnviar.Location = New System.Drawing.Point(989, 8)
        Me.PBEnviar.Name = "PBEnviar"
        Me.PBEnviar.Size = New System.Drawing.Size(153, 44)
        Me.PBEnviar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEnviar.TabIndex = 166
        Me.PBEnviar.TabStop = False
        '
        'LblVoltar
        '
        Me.LblVoltar.BackColor = System.Drawing.Color.White
        Me.LblVoltar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblVoltar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVoltar.ForeColor = System.Drawing.Color.Black
        Me.LblVoltar.Location = New System.Drawing.Point(47, 18)
        Me.LblVoltar.Name = "LblVoltar"
        Me.LblVoltar.Size = New System.Drawing.Size(67, 20)
        Me.LblVoltar.TabIndex = 165
        Me.LblVoltar.Text = "VOLTAR"
        Me.LblVoltar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ShapeContainer5
        '
        Me.ShapeContainer5.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer5.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSEnviarVer, Me.RSCancelarVer})
        Me.ShapeContainer5.Size = New System.Drawing.Size(1156, 58)
        Me.ShapeContainer5.TabIndex = 172
        Me.ShapeContainer5.TabStop = False
        '
        'RSEnviarVer
        '
        Me.RSEnviarVer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RSEnviarVer.BorderColor = System.Drawing.Color.White
        Me.RSEnviarVer.CornerRadius = 3
        Me.RSEnviarVer.Location = New System.Drawing.Point(995, 13)
        Me.RSEnviarVer.Name = "RSEnviarVer"
        Me.RSEnviarVer.Size = New System.Drawing.Size(141, 32)
        Me.RSEnviarVer.Visible = False
        '
        'RSCancelarVer
        '
        Me.RSCancelarVer.BorderColor = System.Drawing.Color.White
        Me.RSCancelarVer.CornerRadius = 3
        Me.RSCancelarVer.Location = New System.Drawing.Point(14, 12)
        Me.RSCancelarVer.Name = "RSCancelarVer"
        Me.RSCancelarVer.Size = New System.Drawing.Size(104, 31)
        Me.RSCancelarVer.Visible = False
        '
        'PBCancelar
        '
        Me.PBCancelar.BackColor = System.Drawing.Color.White
        Me.PBCancelar.Location = New System.Drawing.Point(8, 7)
        Me.PBCancelar.Name = "PBCancelar"
        Me.PBCancelar.Size = New System.Drawing.Size(118, 44)
        Me.PBCancelar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBCancelar.TabIndex = 96
        Me.PBCancelar.TabStop = False
        '
        'PnlEsquerdo
        '
        Me.PnlEsquerdo.Controls.Add(Me.DGVUnidades)
        Me.PnlEsquerdo.Controls.Add(Me.Panel16)
        Me.PnlEsquerdo.Controls.Add(Me.Panel9)
        Me.PnlEsquerdo.Controls.Add(Me.Panel11)
        Me.PnlEsquerdo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlEsquerdo.Location = New System.Drawing.Point(22, 226)
        Me.PnlEsquerdo.Name = "PnlEsquerdo"
        Me.PnlEsquerdo.Size = New System.Drawing.Size(1156, 316)
        Me.PnlEsquerdo.TabIndex = 173
        '
        'DGVUnidades
        '
        Me.DGVUnidades.AllowUserToAddRows = False
        Me.DGVUnidades.AllowUserToDeleteRows = False
        Me.DGVUnidades.AllowUserToResizeColumns = False
        Me.DGVUnidades.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGVUnidades.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGVUnidades.BackgroundColor = System.Drawing.Color.White
        Me.DGVUnidades.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVUnidades.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVUnidades.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGVUnidades.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVUnidades.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Selected, Me.Column2, Me.CodEmpresa, Me.Enviar, Me.Numero, Me.Descricao, Me.CasasDecimais})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVUnidades.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGVUnidades.GridColor = System.Drawing.Color.White
        Me.DGVUnidades.Location = New System.Drawing.Point(22, 0)
        Me.DGVUnidades.Name = "DGVUnidades"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVUnidades.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DGVUnidades.RowHeadersVisible = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.DGVUnidades.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DGVUnidades.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVUnidades.Size = New System.Drawing.Size(1134, 263)
        Me.DGVUnidades.TabIndex = 165
        '
        'Selected
        '
        Me.Selected.DataPropertyName = "Selected"
        Me.Selected.HeaderText = "Selected"
        Me.Selected.Name = "Selected"
        Me.Selected.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Selected.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Selected.Width = 50
        '
        'Column2
        '
        Me.Column2.HeaderText = ""
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 5
        '
        'CodEmpresa
        '
        Me.CodEmpresa.DataPropertyName = "CodEmpresa"
        Me.CodEmpresa.HeaderText = "CodEmpresa"
        Me.CodEmpresa.Name = "CodEmpresa"
        Me.CodEmpresa.Visible = False
        '
        'Enviar
        '
        Me.Enviar.DataPropertyName = "Enviar"
        Me.Enviar.FillWeight = 200.0!
        Me.Enviar.HeaderText = "Enviar"
        Me.Enviar.Name = "Enviar"
        Me.Enviar.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Enviar.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Enviar.Width = 20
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
        Me.Descricao.Width = 880
        '
        'CasasDecimais
        '
        Me.CasasDecimais.DataPropertyName = "CasasDecimais"
        Me.CasasDecimais.HeaderText = "CasasDecimais"
        Me.CasasDecimais.Name = "CasasDecimais"
        Me.CasasDecimais.Visible = False
        Me.CasasDecimais.Width = 50
        '
        '
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.White
        Me.Panel16.Controls.Add(Me.PBEditadoImg)
        Me.Panel16.Controls.Add(Me.LblLegenda)
        Me.Panel16.Controls.Add(Me.LblContador)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel16.Location = New System.Drawing.Point(22, 263)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(1134, 29)
        Me.Panel16.TabIndex = 168
        '
        'PBEditadoImg
        '
        Me.PBEditadoImg.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBEditadoImg.BackColor = System.Drawing.Color.White
        Me.PBEditadoImg.ErrorImage = Nothing
        Me.PBEditadoImg.Location = New System.Drawing.Point(1021, 5)
        Me.PBEditadoImg.Name = "PBEditadoImg"
        Me.PBEditadoImg.Size = New System.Drawing.Size(20, 21)
        Me.PBEditadoImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBEditadoImg.TabIndex = 174
        Me.PBEditadoImg.TabStop = False
        '
        'LblLegenda
        '
        Me.LblLegenda.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblLegenda.AutoSize = True
        Me.LblLegenda.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLegenda.ForeColor = System.Drawing.Color.Silver
        Me.LblLegenda.Location = New System.Drawing.Point(1047, 8)
        Me.LblLegenda.Name = "LblLegenda"
        Me.LblLegenda.Size = New System.Drawing.Size(0, 13)
        Me.LblLegenda.TabIndex = 2
        Me.LblLegenda.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblContador
        '
        Me.LblContador.AutoSize = True
        Me.LblContador.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblContador.Location = New System.Drawing.Point(3, 9)
        Me.LblContador.Name = "LblContador"
        Me.LblContador.Size = New System.Drawing.Size(0, 13)
        Me.LblContador.TabIndex = 1
        '
        'Panel9
        '
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(22, 292)
        Me.Panel9.TabIndex = 164
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel11.Location = New System.Drawing.Point(0, 292)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1156, 24)
        Me.Panel11.TabIndex = 162
        '
        'FrmEnviarUnidades
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1200, 600)
        Me.Controls.Add(Me.PnlEsquerdo)
        Me.Controls.Add(Me.PnlSuperiorBlack)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PnlSelecao)
        Me.Controls.Add(Me.PnlSuperior)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmEnviarUnidades"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmEnviarUnidades"
        Me.PnlSuperior.ResumeLayout(False)
        Me.PnlSelecao.ResumeLayout(False)
        Me.PnlSelecao.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PBChkGrey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBChkVer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEditados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBTodos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBApagarPesquisa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBLupa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlSuperiorBlack.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEnviar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEsquerdo.ResumeLayout(False)
        CType(Me.DGVUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        CType(Me.PBEditadoImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Private WithEvents PnlSuperior As System.Windows.Forms.Panel
    Friend WithEvents LblNome As System.Windows.Forms.Label
    Private WithEvents PnlSelecao As System.Windows.Forms.Panel
    Private WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Lbl2 As System.Windows.Forms.Label
    Friend WithEvents LblSelecionar As System.Windows.Forms.Label
    Friend WithEvents LblSelecTaxas As System.Windows.Forms.Label
    Friend WithEvents Lbl1 As System.Windows.Forms.Label
    Friend WithEvents OS1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Private WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LblIndicacao As System.Windows.Forms.Label
    Friend WithEvents LblTexto As System.Windows.Forms.Label
    Private WithEvents PnlSuperiorBlack As System.Windows.Forms.Panel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents LblProximo As System.Windows.Forms.Label
    Friend WithEvents PBEnviar As System.Windows.Forms.PictureBox
    Friend WithEvents LblVoltar As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer5 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSEnviarVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSCancelarVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PBCancelar As System.Windows.Forms.PictureBox
    Friend WithEvents LBLCDescricao As System.Windows.Forms.Label
    Friend WithEvents LblCCodigo As System.Windows.Forms.Label
    Friend WithEvents PBApagarPesquisa As System.Windows.Forms.PictureBox
    Friend WithEvents PBLupa As System.Windows.Forms.PictureBox
    Friend WithEvents TxtProcurarUnidades As System.Windows.Forms.TextBox
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape7 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PnlEsquerdo As System.Windows.Forms.Panel
    Friend WithEvents DGVUnidades As System.Windows.Forms.DataGridView
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Private WithEvents Panel11 As System.Windows.Forms.Panel
    Private WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents PBEditadoImg As System.Windows.Forms.PictureBox
    Friend WithEvents LblLegenda As System.Windows.Forms.Label
    Friend WithEvents LblContador As System.Windows.Forms.Label
    Friend WithEvents ChKTodos As System.Windows.Forms.CheckBox
    Friend WithEvents LblEditados As System.Windows.Forms.Label
    Friend WithEvents LblTodos As System.Windows.Forms.Label
    Friend WithEvents PBEditados As System.Windows.Forms.PictureBox
    Friend WithEvents PBTodos As System.Windows.Forms.PictureBox
    Friend WithEvents PBChkVer As System.Windows.Forms.PictureBox
    Friend WithEvents PBChkGrey As System.Windows.Forms.PictureBox
    Friend WithEvents LblProgressoEnvio As System.Windows.Forms.Label
    Friend WithEvents Lbl3 As System.Windows.Forms.Label
    Friend WithEvents OvalShape2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Selected As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodEmpresa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Enviar As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Numero As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Descricao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CasasDecimais As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
