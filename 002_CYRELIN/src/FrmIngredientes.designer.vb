Partial Class FrmIngredientes
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmIngredientes))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PnlSuperior = New System.Windows.Forms.Panel()
        Me.PBClose = New System.Windows.Forms.PictureBox()
        Me.lblIngredientes = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DGVIngredientes = New System.Windows.Forms.DataGridView()
        Me.CodEmpresa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Imp_no_doc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Numero = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Designacao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Enviar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PnlInferiorEsq = New System.Windows.Forms.Panel()
        Me.PnlSuperiorBlack = New System.Windows.Forms.Panel()
        Me.LblContador = New System.Windows.Forms.Label()
        Me.PBApagarProcura = New System.Windows.Forms.PictureBox()
        Me.LblProcurar = New System.Windows.Forms.Label()
        Me.TxtProcurar = New System.Windows.Forms.TextBox()
        Me.PnlDados = New System.Windows.Forms.Panel()
        Me.TCIngredientes = New System.Windows.Forms.TabControl()
        Me.TPBarra = New System.Windows.Forms.TabPage()
        Me.TxtV10 = New System.Windows.Forms.TextBox()
        Me.LblV10 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TxtV9 = New System.Windows.Forms.TextBox()
        Me.TxtV8 = New System.Windows.Forms.TextBox()
        Me.TxtV7 = New System.Windows.Forms.TextBox()
        Me.TxtV6 = New System.Windows.Forms.TextBox()
        Me.TxtV5 = New System.Windows.Forms.TextBox()
        Me.TxtV4 = New System.Windows.Forms.TextBox()
        Me.TxtV3 = New System.Windows.Forms.TextBox()
        Me.TxtV2 = New System.Windows.Forms.TextBox()
        Me.TxtV1 = New System.Windows.Forms.TextBox()
        Me.LblV9 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.LblV8 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.LblV7 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.LblV6 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.LblV5 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.LblV4 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.LblV3 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.LblV2 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.LblV1 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.LblV20 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtV20 = New System.Windows.Forms.TextBox()
        Me.TxtV19 = New System.Windows.Forms.TextBox()
        Me.TxtV18 = New System.Windows.Forms.TextBox()
        Me.TxtV17 = New System.Windows.Forms.TextBox()
        Me.TxtV16 = New System.Windows.Forms.TextBox()
        Me.TxtV15 = New System.Windows.Forms.TextBox()
        Me.TxtV14 = New System.Windows.Forms.TextBox()
        Me.TxtV13 = New System.Windows.Forms.TextBox()
        Me.TxtV12 = New System.Windows.Forms.TextBox()
        Me.TxtV11 = New System.Windows.Forms.TextBox()
        Me.LblV19 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LblV18 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LblV17 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LblV16 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LblV15 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.LblV14 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LblV13 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.LblV12 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.LblV11 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.LblV30 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TxtV30 = New System.Windows.Forms.TextBox()
        Me.TxtV29 = New System.Windows.Forms.TextBox()
        Me.TxtV28 = New System.Windows.Forms.TextBox()
        Me.TxtV27 = New System.Windows.Forms.TextBox()
        Me.TxtV26 = New System.Windows.Forms.TextBox()
        Me.TxtV25 = New System.Windows.Forms.TextBox()
        Me.TxtV24 = New System.Windows.Forms.TextBox()
        Me.TxtV23 = New System.Windows.Forms.TextBox()
        Me.TxtV22 = New System.Windows.Forms.TextBox()
        Me.TxtV21 = New System.Windows.Forms.TextBox()
        Me.LblV29 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.LblV28 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.LblV27 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.LblV26 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.LblV25 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.LblV24 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.LblV23 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.LblV22 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.LblV21 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.LblV40 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.TxtV40 = New System.Windows.Forms.TextBox()
        Me.TxtV39 = New System.Windows.Forms.TextBox()
        Me.TxtV38 = New System.Windows.Forms.TextBox()
        Me.TxtV37 = New System.Windows.Forms.TextBox()
        Me.TxtV36 = New System.Windows.Forms.TextBox()
        Me.TxtV35 = New System.Windows.Forms.TextBox()
        Me.TxtV34 = New System.Windows.Forms.TextBox()
        Me.TxtV33 = New System.Windows.Forms.TextBox()
        Me.TxtV32 = New System.Windows.Forms.TextBox()
        Me.TxtV31 = New System.Windows.Forms.TextBox()
        Me.LblV39 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.LblV38 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.LblV37 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.LblV36 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.LblV35 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.LblV34 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.LblV33 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.LblV32 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.LblV31 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.ChkEnviar = New System.Windows.Forms.CheckBox()
        Me.TxtDescricao = New System.Windows.Forms.TextBox()
        Me.TxtCodigo = New System.Windows.Forms.TextBox()
        Me.LblDescricao = New System.Windows.Forms.Label()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.PnlInferiorDir = New System.Windows.Forms.Panel()
        Me.PBReceber = New System.Windows.Forms.PictureBox()
        Me.PBEnviar = New System.Windows.Forms.PictureBox()
        Me.PBEliminar = New System.Windows.Forms.PictureBox()
        Me.PBGuardar = New System.Windows.Forms.PictureBox()
        Me.PBAdicionar = New System.Windows.Forms.PictureBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesselecionarTodosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PnlSuperior.SuspendLayout()
        CType(Me.PBClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.DGVIngredientes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlSuperiorBlack.SuspendLayout()
        CType(Me.PBApagarProcura, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlDados.SuspendLayout()
        Me.TCIngredientes.SuspendLayout()
        Me.TPBarra.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.PnlInferiorDir.SuspendLayout()
        CType(Me.PBReceber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEnviar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBAdicionar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PnlSuperior
        '
        Me.PnlSuperior.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.PnlSuperior.Controls.Add(Me.PBClose)
        Me.PnlSuperior.Controls.Add(Me.lblIngredientes)
        Me.PnlSuperior.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperior.Location = New System.Drawing.Point(0, 0)
        Me.PnlSuperior.Name = "PnlSuperior"
        Me.PnlSuperior.Size = New System.Drawing.Size(1115, 38)
        Me.PnlSuperior.TabIndex = 82
        '
        'PBClose
        '
        Me.PBClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBClose.Image = CType(resources.GetObject("PBClose.Image"), System.Drawing.Image)
        Me.PBClose.Location = New System.Drawing.Point(1073, 3)
        Me.PBClose.Name = "PBClose"
        Me.PBClose.Size = New System.Drawing.Size(40, 30)
        Me.PBClose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBClose.TabIndex = 18
        Me.PBClose.TabStop = False
        '
        'lblIngredientes
        '
        Me.lblIngredientes.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIngredientes.ForeColor = System.Drawing.Color.White
        Me.lblIngredientes.Location = New System.Drawing.Point(12, 3)
        Me.lblIngredientes.Name = "lblIngredientes"
        Me.lblIngredientes.Size = New System.Drawing.Size(453, 30)
        Me.lblIngredientes.TabIndex = 4
        Me.lblIngredientes.Text = "INGREDIENTES"
        Me.lblIngredientes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.DGVIngredientes)
        Me.Panel1.Controls.Add(Me.PnlInferiorEsq)
        Me.Panel1.Controls.Add(Me.PnlSuperiorBlack)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 38)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(635, 479)
        Me.Panel1.TabIndex = 83
        '
        'DGVIngredientes
        '
        Me.DGVIngredientes.AllowUserToAddRows = False
        Me.DGVIngredientes.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGVIngredientes.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGVIngredientes.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGVIngredientes.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DGVIngredientes.BackgroundColor = System.Drawing.Color.White
        Me.DGVIngredientes.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVIngredientes.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGVIngredientes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVIngredientes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodEmpresa, Me.Imp_no_doc, Me.Numero, Me.Designacao, Me.Enviar, Me.Txt1, Me.Txt2, Me.Txt3, Me.Txt4, Me.Txt5, Me.Txt6, Me.Txt7, Me.Txt8, Me.Txt9, Me.Txt10, Me.Txt11, Me.Txt12, Me.Txt13, Me.Txt14, Me.Txt15, Me.Txt16, Me.Txt17, Me.Txt18, Me.Txt19, Me.Txt20, Me.Txt21, Me.Txt22, Me.Txt23, Me.Txt24, Me.Txt25, Me.Txt26, Me.Txt27, Me.Txt28, Me.Txt29, Me.Txt30, Me.Txt31, Me.Txt32, Me.Txt33, Me.Txt34, Me.Txt35, Me.Txt36, Me.Txt37, Me.Txt38, Me.Txt39, Me.Txt40})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVIngredientes.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGVIngredientes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVIngredientes.GridColor = System.Drawing.Color.White
        Me.DGVIngredientes.Location = New System.Drawing.Point(0, 57)
        Me.DGVIngredientes.Name = "DGVIngredientes"
        Me.DGVIngredientes.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVIngredientes.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DGVIngredientes.RowHeadersVisible = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DGVIngredientes.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DGVIngredientes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVIngredientes.Size = New System.Drawing.Size(635, 377)
        Me.DGVIngredientes.TabIndex = 89
        '
        'CodEmpresa
        '
        Me.CodEmpresa.DataPropertyName = "CodEmpresa"
        Me.CodEmpresa.HeaderText = "CodEmpresa"
        Me.CodEmpresa.Name = "CodEmpresa"
        Me.CodEmpresa.ReadOnly = True
        Me.CodEmpresa.Visible = False
        '
        'Imp_no_doc
        '
        Me.Imp_no_doc.DataPropertyName = "Imp_no_doc"
        Me.Imp_no_doc.HeaderText = "Imp_no_doc"
        Me.Imp_no_doc.Name = "Imp_no_doc"
        Me.Imp_no_doc.ReadOnly = True
        Me.Imp_no_doc.Visible = False
        '
        'Numero
        '
        Me.Numero.DataPropertyName = "Numero"
        Me.Numero.HeaderText = "Numero"
        Me.Numero.Name = "Numero"
        Me.Numero.ReadOnly = True
        '
        'Designacao
        '
        Me.Designacao.DataPropertyName = "Designacao"
        Me.Designacao.HeaderText = "Descricao"
        Me.Designacao.Name = "Designacao"
        Me.Designacao.ReadOnly = True
        '
        'Enviar
        '
        Me.Enviar.DataPropertyName = "Enviar"
        Me.Enviar.HeaderText = "Enviar"
        Me.Enviar.Name = "Enviar"
        Me.Enviar.ReadOnly = True
        '
        'Txt1
        '
        Me.Txt1.DataPropertyName = "Txt1"
        Me.Txt1.HeaderText = "Txt1"
        Me.Txt1.Name = "Txt1"
        Me.Txt1.ReadOnly = True
        Me.Txt1.Visible = False
        '
        'Txt2
        '
        Me.Txt2.DataPropertyName = "Txt2"
        Me.Txt2.HeaderText = "Txt2"
        Me.Txt2.Name = "Txt2"
        Me.Txt2.ReadOnly = True
        Me.Txt2.Visible = False
        '
        'Txt3
        '
        Me.Txt3.DataPropertyName = "Txt3"
        Me.Txt3.HeaderText = "Txt3"
        Me.Txt3.Name = "Txt3"
        Me.Txt3.ReadOnly = True
        Me.Txt3.Visible = False
        '
        'Txt4
        '
        Me.Txt4.DataPropertyName = "Txt4"
        Me.Txt4.HeaderText = "Txt4"
        Me.Txt4.Name = "Txt4"
        Me.Txt4.ReadOnly = True
        Me.Txt4.Visible = False
        '
        'Txt5
        '
        Me.Txt5.DataPropertyName = "Txt5"
        Me.Txt5.HeaderText = "Txt5"
        Me.Txt5.Name = "Txt5"
        Me.Txt5.ReadOnly = True
        Me.Txt5.Visible = False
        '
        'Txt6
        '
        Me.Txt6.DataPropertyName = "Txt6"
        Me.Txt6.HeaderText = "Txt6"
        Me.Txt6.Name = "Txt6"
        Me.Txt6.ReadOnly = True
        Me.Txt6.Visible = False
        '
        'Txt7
        '
        Me.Txt7.DataPropertyName = "Txt7"
        Me.Txt7.HeaderText = "Txt7"
        Me.Txt7.Name = "Txt7"
        Me.Txt7.ReadOnly = True
        Me.Txt7.Visible = False
        '
        'Txt8
        '
        Me.Txt8.DataPropertyName = "Txt8"
        Me.Txt8.HeaderText = "Txt8"
        Me.Txt8.Name = "Txt8"
        Me.Txt8.ReadOnly = True
        Me.Txt8.Visible = False
        '
        'Txt9
        '
        Me.Txt9.DataPropertyName = "Txt9"
        Me.Txt9.HeaderText = "Txt9"
        Me.Txt9.Name = "Txt9"
        Me.Txt9.ReadOnly = True
        Me.Txt9.Visible = False
        '
        'Txt10
        '
        Me.Txt10.DataPropertyName = "Txt10"
        Me.Txt10.HeaderText = "Txt10"
        Me.Txt10.Name = "Txt10"
        Me.Txt10.ReadOnly = True
        Me.Txt10.Visible = False
        '
        'Txt11
        '
        Me.Txt11.DataPropertyName = "Txt11"
        Me.Txt11.HeaderText = "Txt11"
        Me.Txt11.Name = "Txt11"
        Me.Txt11.ReadOnly = True
        Me.Txt11.Visible = False
        '
        'Txt12
        '
        Me.Txt12.DataPropertyName = "Txt12"
        Me.Txt12.HeaderText = "Txt12"
        Me.Txt12.Name = "Txt12"
        Me.Txt12.ReadOnly = True
        Me.Txt12.Visible = False
        '
        'Txt13
        '
        Me.Txt13.DataPropertyName = "Txt13"
        Me.Txt13.HeaderText = "Txt13"
        Me.Txt13.Name = "Txt13"
        Me.Txt13.ReadOnly = True
        Me.Txt13.Visible = False
        '
        'Txt14
        '
        Me.Txt14.DataPropertyName = "Txt14"
        Me.Txt14.HeaderText = "Txt14"
        Me.Txt14.Name = "Txt14"
        Me.Txt14.ReadOnly = True
        Me.Txt14.Visible = False
        '
        'Txt15
        '
        Me.Txt15.DataPropertyName = "Txt15"
        Me.Txt15.HeaderText = "Txt15"
        Me.Txt15.Name = "Txt15"
        Me.Txt15.ReadOnly = True
        Me.Txt15.Visible = False
        '
        'Txt16
        '
        Me.Txt16.DataPropertyName = "Txt16"
        Me.Txt16.HeaderText = "Txt16"
        Me.Txt16.Name = "Txt16"
        Me.Txt16.ReadOnly = True
        Me.Txt16.Visible = False
        '
        'Txt17
        '
        Me.Txt17.DataPropertyName = "Txt17"
        Me.Txt17.HeaderText = "Txt17"
        Me.Txt17.Name = "Txt17"
        Me.Txt17.ReadOnly = True
        Me.Txt17.Visible = False
        '
        'Txt18
        '
        Me.Txt18.DataPropertyName = "Txt18"
        Me.Txt18.HeaderText = "Txt18"
        Me.Txt18.Name = "Txt18"
        Me.Txt18.ReadOnly = True
        Me.Txt18.Visible = False
        '
        'Txt19
        '
        Me.Txt19.DataPropertyName = "Txt19"
        Me.Txt19.HeaderText = "Txt19"
        Me.Txt19.Name = "Txt19"
        Me.Txt19.ReadOnly = True
        Me.Txt19.Visible = False
        '
        'Txt20
        '
        Me.Txt20.DataPropertyName = "Txt20"
        Me.Txt20.HeaderText = "Txt20"
        Me.Txt20.Name = "Txt20"
        Me.Txt20.ReadOnly = True
        Me.Txt20.Visible = False
        '
        'Txt21
        '
        Me.Txt21.DataPropertyName = "Txt21"
        Me.Txt21.HeaderText = "Txt21"
        Me.Txt21.Name = "Txt21"
        Me.Txt21.ReadOnly = True
        Me.Txt21.Visible = False
        '
        'Txt22
        '
        Me.Txt22.DataPropertyName = "Txt22"
        Me.Txt22.HeaderText = "Txt22"
        Me.Txt22.Name = "Txt22"
        Me.Txt22.ReadOnly = True
        Me.Txt22.Visible = False
        '
        'Txt23
        '
        Me.Txt23.DataPropertyName = "Txt23"
        Me.Txt23.HeaderText = "Txt23"
        Me.Txt23.Name = "Txt23"
        Me.Txt23.ReadOnly = True
        Me.Txt23.Visible = False
        '
        'Txt24
        '
        Me.Txt24.DataPropertyName = "Txt24"
        Me.Txt24.HeaderText = "Txt24"
        Me.Txt24.Name = "Txt24"
        Me.Txt24.ReadOnly = True
        Me.Txt24.Visible = False
        '
        'Txt25
        '
        Me.Txt25.DataPropertyName = "Txt25"
        Me.Txt25.HeaderText = "Txt25"
        Me.Txt25.Name = "Txt25"
        Me.Txt25.ReadOnly = True
        Me.Txt25.Visible = False
        '
        'Txt26
        '
        Me.Txt26.DataPropertyName = "Txt26"
        Me.Txt26.HeaderText = "Txt26"
        Me.Txt26.Name = "Txt26"
        Me.Txt26.ReadOnly = True
        Me.Txt26.Visible = False
        '
        'Txt27
        '
        Me.Txt27.DataPropertyName = "Txt27"
        Me.Txt27.HeaderText = "Txt27"
        Me.Txt27.Name = "Txt27"
        Me.Txt27.ReadOnly = True
        Me.Txt27.Visible = False
        '
        'Txt28
        '
        Me.Txt28.DataPropertyName = "Txt28"
        Me.Txt28.HeaderText = "Txt28"
        Me.Txt28.Name = "Txt28"
        Me.Txt28.ReadOnly = True
        Me.Txt28.Visible = False
        '
        'Txt29
        '
        Me.Txt29.DataPropertyName = "Txt29"
        Me.Txt29.HeaderText = "Txt29"
        Me.Txt29.Name = "Txt29"
        Me.Txt29.ReadOnly = True
        Me.Txt29.Visible = False
        '
        'Txt30
        '
        Me.Txt30.DataPropertyName = "Txt30"
        Me.Txt30.HeaderText = "Txt30"
        Me.Txt30.Name = "Txt30"
        Me.Txt30.ReadOnly = True
        Me.Txt30.Visible = False
        '
        'Txt31
        '
        Me.Txt31.DataPropertyName = "Txt31"
        Me.Txt31.HeaderText = "Txt31"
        Me.Txt31.Name = "Txt31"
        Me.Txt31.ReadOnly = True
        Me.Txt31.Visible = False
        '
        'Txt32
        '
        Me.Txt32.DataPropertyName = "Txt32"
        Me.Txt32.HeaderText = "Txt32"
        Me.Txt32.Name = "Txt32"
        Me.Txt32.ReadOnly = True
        Me.Txt32.Visible = False
        '
        'Txt33
        '
        Me.Txt33.DataPropertyName = "Txt33"
        Me.Txt33.HeaderText = "Txt33"
        Me.Txt33.Name = "Txt33"
        Me.Txt33.ReadOnly = True
        Me.Txt33.Visible = False
        '
        'Txt34
        '
        Me.Txt34.DataPropertyName = "Txt34"
        Me.Txt34.HeaderText = "Txt34"
        Me.Txt34.Name = "Txt34"
        Me.Txt34.ReadOnly = True
        Me.Txt34.Visible = False
        '
        'Txt35
        '
        Me.Txt35.DataPropertyName = "Txt35"
        Me.Txt35.HeaderText = "Txt35"
        Me.Txt35.Name = "Txt35"
        Me.Txt35.ReadOnly = True
        Me.Txt35.Visible = False
        '
        'Txt36
        '
        Me.Txt36.DataPropertyName = "Txt36"
        Me.Txt36.HeaderText = "Txt36"
        Me.Txt36.Name = "Txt36"
        Me.Txt36.ReadOnly = True
        Me.Txt36.Visible = False
        '
        'Txt37
        '
        Me.Txt37.DataPropertyName = "Txt37"
        Me.Txt37.HeaderText = "Txt37"
        Me.Txt37.Name = "Txt37"
        Me.Txt37.ReadOnly = True
        Me.Txt37.Visible = False
        '
        'Txt38
        '
        Me.Txt38.DataPropertyName = "Txt38"
        Me.Txt38.HeaderText = "Txt38"
        Me.Txt38.Name = "Txt38"
        Me.Txt38.ReadOnly = True
        Me.Txt38.Visible = False
        '
        'Txt39
        '
        Me.Txt39.DataPropertyName = "Txt39"
        Me.Txt39.HeaderText = "Txt39"
        Me.Txt39.Name = "Txt39"
        Me.Txt39.ReadOnly = True
        Me.Txt39.Visible = False
        '
        'Txt40
        '
        Me.Txt40.DataPropertyName = "Txt40"
        Me.Txt40.HeaderText = "Txt40"
        Me.Txt40.Name = "Txt40"
        Me.Txt40.ReadOnly = True
        Me.Txt40.Visible = False
        '
        'PnlInferiorEsq
        '
        Me.PnlInferiorEsq.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PnlInferiorEsq.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlInferiorEsq.Location = New System.Drawing.Point(0, 434)
        Me.PnlInferiorEsq.Name = "PnlInferiorEsq"
        Me.PnlInferiorEsq.Size = New System.Drawing.Size(635, 45)
        Me.PnlInferiorEsq.TabIndex = 88
        '
        'PnlSuperiorBlack
        '
        Me.PnlSuperiorBlack.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PnlSuperiorBlack.Controls.Add(Me.LblContador)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBApagarProcura)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblProcurar)
        Me.PnlSuperiorBlack.Controls.Add(Me.TxtProcurar)
        Me.PnlSuperiorBlack.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperiorBlack.Location = New System.Drawing.Point(0, 0)
        Me.PnlSuperiorBlack.Name = "PnlSuperiorBlack"
        Me.PnlSuperiorBlack.Size = New System.Drawing.Size(635, 57)
        Me.PnlSuperiorBlack.TabIndex = 86
        '
        'LblContador
        '
        Me.LblContador.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblContador.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblContador.ForeColor = System.Drawing.Color.White
        Me.LblContador.Location = New System.Drawing.Point(561, 24)
        Me.LblContador.Name = "LblContador"
        Me.LblContador.Size = New System.Drawing.Size(71, 23)
        Me.LblContador.TabIndex = 82
        Me.LblContador.Text = "0000000000"
        Me.LblContador.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PBApagarProcura
        '
        Me.PBApagarProcura.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBApagarProcura.Image = CType(resources.GetObject("PBApagarProcura.Image"), System.Drawing.Image)
        Me.PBApagarProcura.Location = New System.Drawing.Point(172, 28)
        Me.PBApagarProcura.Name = "PBApagarProcura"
        Me.PBApagarProcura.Size = New System.Drawing.Size(26, 22)
        Me.PBApagarProcura.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBApagarProcura.TabIndex = 84
        Me.PBApagarProcura.TabStop = False
        '
        'LblProcurar
        '
        Me.LblProcurar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblProcurar.ForeColor = System.Drawing.Color.White
        Me.LblProcurar.Location = New System.Drawing.Point(12, 8)
        Me.LblProcurar.Name = "LblProcurar"
        Me.LblProcurar.Size = New System.Drawing.Size(109, 17)
        Me.LblProcurar.TabIndex = 83
        Me.LblProcurar.Text = "Procurar"
        '
        'TxtProcurar
        '
        Me.TxtProcurar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtProcurar.Location = New System.Drawing.Point(12, 28)
        Me.TxtProcurar.MaxLength = 30
        Me.TxtProcurar.Name = "TxtProcurar"
        Me.TxtProcurar.Size = New System.Drawing.Size(160, 22)
        Me.TxtProcurar.TabIndex = 82
        '
        'PnlDados
        '
        Me.PnlDados.BackColor = System.Drawing.Color.White
        Me.PnlDados.Controls.Add(Me.TCIngredientes)
        Me.PnlDados.Controls.Add(Me.ChkEnviar)
        Me.PnlDados.Controls.Add(Me.TxtDescricao)
        Me.PnlDados.Controls.Add(Me.TxtCodigo)
        Me.PnlDados.Controls.Add(Me.LblDescricao)
        Me.PnlDados.Controls.Add(Me.LblCodigo)
        Me.PnlDados.Controls.Add(Me.PnlInferiorDir)
        Me.PnlDados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlDados.Location = New System.Drawing.Point(635, 38)
        Me.PnlDados.Name = "PnlDados"
        Me.PnlDados.Size = New System.Drawing.Size(480, 479)
        Me.PnlDados.TabIndex = 84
        '
        'TCIngredientes
        '
        Me.TCIngredientes.Controls.Add(Me.TPBarra)
        Me.TCIngredientes.Controls.Add(Me.TabPage1)
        Me.TCIngredientes.Controls.Add(Me.TabPage2)
        Me.TCIngredientes.Controls.Add(Me.TabPage3)
        Me.TCIngredientes.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TCIngredientes.Location = New System.Drawing.Point(0, 110)
        Me.TCIngredientes.Name = "TCIngredientes"
        Me.TCIngredientes.SelectedIndex = 0
        Me.TCIngredientes.Size = New System.Drawing.Size(480, 324)
        Me.TCIngredientes.TabIndex = 104
        '
        'TPBarra
        '
        Me.TPBarra.BackColor = System.Drawing.Color.White
        Me.TPBarra.Controls.Add(Me.TxtV10)
        Me.TPBarra.Controls.Add(Me.LblV10)
        Me.TPBarra.Controls.Add(Me.Label22)
        Me.TPBarra.Controls.Add(Me.TxtV9)
        Me.TPBarra.Controls.Add(Me.TxtV8)
        Me.TPBarra.Controls.Add(Me.TxtV7)
        Me.TPBarra.Controls.Add(Me.TxtV6)
        Me.TPBarra.Controls.Add(Me.TxtV5)
        Me.TPBarra.Controls.Add(Me.TxtV4)
        Me.TPBarra.Controls.Add(Me.TxtV3)
        Me.TPBarra.Controls.Add(Me.TxtV2)
        Me.TPBarra.Controls.Add(Me.TxtV1)
        Me.TPBarra.Controls.Add(Me.LblV9)
        Me.TPBarra.Controls.Add(Me.Label24)
        Me.TPBarra.Controls.Add(Me.LblV8)
        Me.TPBarra.Controls.Add(Me.Label26)
        Me.TPBarra.Controls.Add(Me.LblV7)
        Me.TPBarra.Controls.Add(Me.Label28)
        Me.TPBarra.Controls.Add(Me.LblV6)
        Me.TPBarra.Controls.Add(Me.Label30)
        Me.TPBarra.Controls.Add(Me.LblV5)
        Me.TPBarra.Controls.Add(Me.Label32)
        Me.TPBarra.Controls.Add(Me.LblV4)
        Me.TPBarra.Controls.Add(Me.Label34)
        Me.TPBarra.Controls.Add(Me.LblV3)
        Me.TPBarra.Controls.Add(Me.Label36)
        Me.TPBarra.Controls.Add(Me.LblV2)
        Me.TPBarra.Controls.Add(Me.Label38)
        Me.TPBarra.Controls.Add(Me.LblV1)
        Me.TPBarra.Controls.Add(Me.Label40)
        Me.TPBarra.Location = New System.Drawing.Point(4, 22)
        Me.TPBarra.Name = "TPBarra"
        Me.TPBarra.Size = New System.Drawing.Size(472, 298)
        Me.TPBarra.TabIndex = 2
        Me.TPBarra.Text = "  1-10  "
        '
        'TxtV10
        '
        Me.TxtV10.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV10.Location = New System.Drawing.Point(105, 267)
        Me.TxtV10.MaxLength = 40
        Me.TxtV10.Name = "TxtV10"
        Me.TxtV10.Size = New System.Drawing.Size(302, 22)
        Me.TxtV10.TabIndex = 191
        '
        'LblV10
        '
        Me.LblV10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV10.ForeColor = System.Drawing.Color.Black
        Me.LblV10.Location = New System.Drawing.Point(408, 268)
        Me.LblV10.Name = "LblV10"
        Me.LblV10.Size = New System.Drawing.Size(34, 22)
        Me.LblV10.TabIndex = 193
        Me.LblV10.Text = "0"
        Me.LblV10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(71, 267)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(34, 22)
        Me.Label22.TabIndex = 192
        Me.Label22.Text = "10"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtV9
        '
        Me.TxtV9.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV9.Location = New System.Drawing.Point(105, 239)
        Me.TxtV9.MaxLength = 40
        Me.TxtV9.Name = "TxtV9"
        Me.TxtV9.Size = New System.Drawing.Size(302, 22)
        Me.TxtV9.TabIndex = 188
        '
        'TxtV8
        '
        Me.TxtV8.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV8.Location = New System.Drawing.Point(105, 211)
        Me.TxtV8.MaxLength = 40
        Me.TxtV8.Name = "TxtV8"
        Me.TxtV8.Size = New System.Drawing.Size(302, 22)
        Me.TxtV8.TabIndex = 185
        '
        'TxtV7
        '
        Me.TxtV7.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV7.Location = New System.Drawing.Point(105, 183)
        Me.TxtV7.MaxLength = 40
        Me.TxtV7.Name = "TxtV7"
        Me.TxtV7.Size = New System.Drawing.Size(302, 22)
        Me.TxtV7.TabIndex = 182
        '
        'TxtV6
        '
        Me.TxtV6.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV6.Location = New System.Drawing.Point(105, 155)
        Me.TxtV6.MaxLength = 40
        Me.TxtV6.Name = "TxtV6"
        Me.TxtV6.Size = New System.Drawing.Size(302, 22)
        Me.TxtV6.TabIndex = 179
        '
        'TxtV5
        '
        Me.TxtV5.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV5.Location = New System.Drawing.Point(105, 127)
        Me.TxtV5.MaxLength = 40
        Me.TxtV5.Name = "TxtV5"
        Me.TxtV5.Size = New System.Drawing.Size(302, 22)
        Me.TxtV5.TabIndex = 176
        '
        'TxtV4
        '
        Me.TxtV4.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV4.Location = New System.Drawing.Point(105, 99)
        Me.TxtV4.MaxLength = 40
        Me.TxtV4.Name = "TxtV4"
        Me.TxtV4.Size = New System.Drawing.Size(302, 22)
        Me.TxtV4.TabIndex = 173
        '
        'TxtV3
        '
        Me.TxtV3.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV3.Location = New System.Drawing.Point(105, 71)
        Me.TxtV3.MaxLength = 40
        Me.TxtV3.Name = "TxtV3"
        Me.TxtV3.Size = New System.Drawing.Size(302, 22)
        Me.TxtV3.TabIndex = 170
        '
        'TxtV2
        '
        Me.TxtV2.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV2.Location = New System.Drawing.Point(105, 43)
        Me.TxtV2.MaxLength = 40
        Me.TxtV2.Name = "TxtV2"
        Me.TxtV2.Size = New System.Drawing.Size(302, 22)
        Me.TxtV2.TabIndex = 167
        '
        'TxtV1
        '
        Me.TxtV1.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV1.Location = New System.Drawing.Point(105, 15)
        Me.TxtV1.MaxLength = 40
        Me.TxtV1.Name = "TxtV1"
        Me.TxtV1.Size = New System.Drawing.Size(302, 22)
        Me.TxtV1.TabIndex = 164
        '
        'LblV9
        '
        Me.LblV9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV9.ForeColor = System.Drawing.Color.Black
        Me.LblV9.Location = New System.Drawing.Point(408, 240)
        Me.LblV9.Name = "LblV9"
        Me.LblV9.Size = New System.Drawing.Size(34, 22)
        Me.LblV9.TabIndex = 190
        Me.LblV9.Text = "0"
        Me.LblV9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(71, 239)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(34, 22)
        Me.Label24.TabIndex = 189
        Me.Label24.Text = "9"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV8
        '
        Me.LblV8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV8.ForeColor = System.Drawing.Color.Black
        Me.LblV8.Location = New System.Drawing.Point(408, 212)
        Me.LblV8.Name = "LblV8"
        Me.LblV8.Size = New System.Drawing.Size(34, 22)
        Me.LblV8.TabIndex = 187
        Me.LblV8.Text = "0"
        Me.LblV8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(71, 211)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(34, 22)
        Me.Label26.TabIndex = 186
        Me.Label26.Text = "8"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV7
        '
        Me.LblV7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV7.ForeColor = System.Drawing.Color.Black
        Me.LblV7.Location = New System.Drawing.Point(408, 184)
        Me.LblV7.Name = "LblV7"
        Me.LblV7.Size = New System.Drawing.Size(34, 22)
        Me.LblV7.TabIndex = 184
        Me.LblV7.Text = "0"
        Me.LblV7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(71, 183)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(34, 22)
        Me.Label28.TabIndex = 183
        Me.Label28.Text = "7"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV6
        '
        Me.LblV6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV6.ForeColor = System.Drawing.Color.Black
        Me.LblV6.Location = New System.Drawing.Point(408, 156)
        Me.LblV6.Name = "LblV6"
        Me.LblV6.Size = New System.Drawing.Size(34, 22)
        Me.LblV6.TabIndex = 181
        Me.LblV6.Text = "0"
        Me.LblV6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(71, 155)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(34, 22)
        Me.Label30.TabIndex = 180
        Me.Label30.Text = "6"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV5
        '
        Me.LblV5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV5.ForeColor = System.Drawing.Color.Black
        Me.LblV5.Location = New System.Drawing.Point(408, 128)
        Me.LblV5.Name = "LblV5"
        Me.LblV5.Size = New System.Drawing.Size(34, 22)
        Me.LblV5.TabIndex = 178
        Me.LblV5.Text = "0"
        Me.LblV5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(71, 127)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(34, 22)
        Me.Label32.TabIndex = 177
        Me.Label32.Text = "5"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV4
        '
        Me.LblV4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV4.ForeColor = System.Drawing.Color.Black
        Me.LblV4.Location = New System.Drawing.Point(408, 100)
        Me.LblV4.Name = "LblV4"
        Me.LblV4.Size = New System.Drawing.Size(34, 22)
        Me.LblV4.TabIndex = 175
        Me.LblV4.Text = "0"
        Me.LblV4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(71, 99)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(34, 22)
        Me.Label34.TabIndex = 174
        Me.Label34.Text = "4"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV3
        '
        Me.LblV3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV3.ForeColor = System.Drawing.Color.Black
        Me.LblV3.Location = New System.Drawing.Point(408, 72)
        Me.LblV3.Name = "LblV3"
        Me.LblV3.Size = New System.Drawing.Size(34, 22)
        Me.LblV3.TabIndex = 172
        Me.LblV3.Text = "0"
        Me.LblV3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(71, 71)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(34, 22)
        Me.Label36.TabIndex = 171
        Me.Label36.Text = "3"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV2
        '
        Me.LblV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV2.ForeColor = System.Drawing.Color.Black
        Me.LblV2.Location = New System.Drawing.Point(408, 44)
        Me.LblV2.Name = "LblV2"
        Me.LblV2.Size = New System.Drawing.Size(34, 22)
        Me.LblV2.TabIndex = 169
        Me.LblV2.Text = "0"
        Me.LblV2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(71, 43)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(34, 22)
        Me.Label38.TabIndex = 168
        Me.Label38.Text = "2"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV1
        '
        Me.LblV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV1.ForeColor = System.Drawing.Color.Black
        Me.LblV1.Location = New System.Drawing.Point(408, 16)
        Me.LblV1.Name = "LblV1"
        Me.LblV1.Size = New System.Drawing.Size(34, 22)
        Me.LblV1.TabIndex = 166
        Me.LblV1.Text = "0"
        Me.LblV1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(71, 15)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(34, 22)
        Me.Label40.TabIndex = 165
        Me.Label40.Text = "1"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.LblV20)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.TxtV20)
        Me.TabPage1.Controls.Add(Me.TxtV19)
        Me.TabPage1.Controls.Add(Me.TxtV18)
        Me.TabPage1.Controls.Add(Me.TxtV17)
        Me.TabPage1.Controls.Add(Me.TxtV16)
        Me.TabPage1.Controls.Add(Me.TxtV15)
        Me.TabPage1.Controls.Add(Me.TxtV14)
        Me.TabPage1.Controls.Add(Me.TxtV13)
        Me.TabPage1.Controls.Add(Me.TxtV12)
        Me.TabPage1.Controls.Add(Me.TxtV11)
        Me.TabPage1.Controls.Add(Me.LblV19)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.LblV18)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.LblV17)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.LblV16)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.LblV15)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.LblV14)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.LblV13)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.LblV12)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.LblV11)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(472, 298)
        Me.TabPage1.TabIndex = 3
        Me.TabPage1.Text = "  11-20  "
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'LblV20
        '
        Me.LblV20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV20.ForeColor = System.Drawing.Color.Black
        Me.LblV20.Location = New System.Drawing.Point(408, 268)
        Me.LblV20.Name = "LblV20"
        Me.LblV20.Size = New System.Drawing.Size(35, 22)
        Me.LblV20.TabIndex = 223
        Me.LblV20.Text = "0"
        Me.LblV20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(71, 267)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 22)
        Me.Label2.TabIndex = 222
        Me.Label2.Text = "20"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtV20
        '
        Me.TxtV20.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV20.Location = New System.Drawing.Point(105, 267)
        Me.TxtV20.MaxLength = 40
        Me.TxtV20.Name = "TxtV20"
        Me.TxtV20.Size = New System.Drawing.Size(302, 22)
        Me.TxtV20.TabIndex = 221
        '
        'TxtV19
        '
        Me.TxtV19.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV19.Location = New System.Drawing.Point(105, 239)
        Me.TxtV19.MaxLength = 40
        Me.TxtV19.Name = "TxtV19"
        Me.TxtV19.Size = New System.Drawing.Size(302, 22)
        Me.TxtV19.TabIndex = 218
        '
        'TxtV18
        '
        Me.TxtV18.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV18.Location = New System.Drawing.Point(105, 211)
        Me.TxtV18.MaxLength = 40
        Me.TxtV18.Name = "TxtV18"
        Me.TxtV18.Size = New System.Drawing.Size(302, 22)
        Me.TxtV18.TabIndex = 215
        '
        'TxtV17
        '
        Me.TxtV17.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV17.Location = New System.Drawing.Point(105, 183)
        Me.TxtV17.MaxLength = 40
        Me.TxtV17.Name = "TxtV17"
        Me.TxtV17.Size = New System.Drawing.Size(302, 22)
        Me.TxtV17.TabIndex = 212
        '
        'TxtV16
        '
        Me.TxtV16.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV16.Location = New System.Drawing.Point(105, 155)
        Me.TxtV16.MaxLength = 40
        Me.TxtV16.Name = "TxtV16"
        Me.TxtV16.Size = New System.Drawing.Size(302, 22)
        Me.TxtV16.TabIndex = 209
        '
        'TxtV15
        '
        Me.TxtV15.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV15.Location = New System.Drawing.Point(105, 127)
        Me.TxtV15.MaxLength = 40
        Me.TxtV15.Name = "TxtV15"
        Me.TxtV15.Size = New System.Drawing.Size(302, 22)
        Me.TxtV15.TabIndex = 206
        '
        'TxtV14
        '
        Me.TxtV14.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV14.Location = New System.Drawing.Point(105, 99)
        Me.TxtV14.MaxLength = 40
        Me.TxtV14.Name = "TxtV14"
        Me.TxtV14.Size = New System.Drawing.Size(302, 22)
        Me.TxtV14.TabIndex = 203
        '
        'TxtV13
        '
        Me.TxtV13.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV13.Location = New System.Drawing.Point(105, 71)
        Me.TxtV13.MaxLength = 40
        Me.TxtV13.Name = "TxtV13"
        Me.TxtV13.Size = New System.Drawing.Size(302, 22)
        Me.TxtV13.TabIndex = 200
        '
        'TxtV12
        '
        Me.TxtV12.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV12.Location = New System.Drawing.Point(105, 43)
        Me.TxtV12.MaxLength = 40
        Me.TxtV12.Name = "TxtV12"
        Me.TxtV12.Size = New System.Drawing.Size(302, 22)
        Me.TxtV12.TabIndex = 197
        '
        'TxtV11
        '
        Me.TxtV11.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV11.Location = New System.Drawing.Point(105, 15)
        Me.TxtV11.MaxLength = 40
        Me.TxtV11.Name = "TxtV11"
        Me.TxtV11.Size = New System.Drawing.Size(302, 22)
        Me.TxtV11.TabIndex = 194
        '
        'LblV19
        '
        Me.LblV19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV19.ForeColor = System.Drawing.Color.Black
        Me.LblV19.Location = New System.Drawing.Point(408, 240)
        Me.LblV19.Name = "LblV19"
        Me.LblV19.Size = New System.Drawing.Size(35, 22)
        Me.LblV19.TabIndex = 220
        Me.LblV19.Text = "0"
        Me.LblV19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(71, 239)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 22)
        Me.Label4.TabIndex = 219
        Me.Label4.Text = "19"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV18
        '
        Me.LblV18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV18.ForeColor = System.Drawing.Color.Black
        Me.LblV18.Location = New System.Drawing.Point(408, 212)
        Me.LblV18.Name = "LblV18"
        Me.LblV18.Size = New System.Drawing.Size(35, 22)
        Me.LblV18.TabIndex = 217
        Me.LblV18.Text = "0"
        Me.LblV18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(71, 211)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 22)
        Me.Label6.TabIndex = 216
        Me.Label6.Text = "18"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV17
        '
        Me.LblV17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV17.ForeColor = System.Drawing.Color.Black
        Me.LblV17.Location = New System.Drawing.Point(408, 184)
        Me.LblV17.Name = "LblV17"
        Me.LblV17.Size = New System.Drawing.Size(35, 22)
        Me.LblV17.TabIndex = 214
        Me.LblV17.Text = "0"
        Me.LblV17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(71, 183)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(34, 22)
        Me.Label8.TabIndex = 213
        Me.Label8.Text = "17"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV16
        '
        Me.LblV16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV16.ForeColor = System.Drawing.Color.Black
        Me.LblV16.Location = New System.Drawing.Point(408, 156)
        Me.LblV16.Name = "LblV16"
        Me.LblV16.Size = New System.Drawing.Size(35, 22)
        Me.LblV16.TabIndex = 211
        Me.LblV16.Text = "0"
        Me.LblV16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(71, 155)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(34, 22)
        Me.Label10.TabIndex = 210
        Me.Label10.Text = "16"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV15
        '
        Me.LblV15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV15.ForeColor = System.Drawing.Color.Black
        Me.LblV15.Location = New System.Drawing.Point(408, 128)
        Me.LblV15.Name = "LblV15"
        Me.LblV15.Size = New System.Drawing.Size(35, 22)
        Me.LblV15.TabIndex = 208
        Me.LblV15.Text = "0"
        Me.LblV15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(71, 127)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(34, 22)
        Me.Label12.TabIndex = 207
        Me.Label12.Text = "15"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV14
        '
        Me.LblV14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV14.ForeColor = System.Drawing.Color.Black
        Me.LblV14.Location = New System.Drawing.Point(408, 100)
        Me.LblV14.Name = "LblV14"
        Me.LblV14.Size = New System.Drawing.Size(35, 22)
        Me.LblV14.TabIndex = 205
        Me.LblV14.Text = "0"
        Me.LblV14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(71, 99)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(34, 22)
        Me.Label14.TabIndex = 204
        Me.Label14.Text = "14"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV13
        '
        Me.LblV13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV13.ForeColor = System.Drawing.Color.Black
        Me.LblV13.Location = New System.Drawing.Point(408, 72)
        Me.LblV13.Name = "LblV13"
        Me.LblV13.Size = New System.Drawing.Size(35, 22)
        Me.LblV13.TabIndex = 202
        Me.LblV13.Text = "0"
        Me.LblV13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(71, 71)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(34, 22)
        Me.Label16.TabIndex = 201
        Me.Label16.Text = "13"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV12
        '
        Me.LblV12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV12.ForeColor = System.Drawing.Color.Black
        Me.LblV12.Location = New System.Drawing.Point(408, 44)
        Me.LblV12.Name = "LblV12"
        Me.LblV12.Size = New System.Drawing.Size(35, 22)
        Me.LblV12.TabIndex = 199
        Me.LblV12.Text = "0"
        Me.LblV12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(71, 43)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(34, 22)
        Me.Label18.TabIndex = 198
        Me.Label18.Text = "12"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV11
        '
        Me.LblV11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV11.ForeColor = System.Drawing.Color.Black
        Me.LblV11.Location = New System.Drawing.Point(408, 16)
        Me.LblV11.Name = "LblV11"
        Me.LblV11.Size = New System.Drawing.Size(35, 22)
        Me.LblV11.TabIndex = 196
        Me.LblV11.Text = "0"
        Me.LblV11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(71, 15)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(34, 22)
        Me.Label20.TabIndex = 195
        Me.Label20.Text = "11"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.LblV30)
        Me.TabPage2.Controls.Add(Me.Label42)
        Me.TabPage2.Controls.Add(Me.TxtV30)
        Me.TabPage2.Controls.Add(Me.TxtV29)
        Me.TabPage2.Controls.Add(Me.TxtV28)
        Me.TabPage2.Controls.Add(Me.TxtV27)
        Me.TabPage2.Controls.Add(Me.TxtV26)
        Me.TabPage2.Controls.Add(Me.TxtV25)
        Me.TabPage2.Controls.Add(Me.TxtV24)
        Me.TabPage2.Controls.Add(Me.TxtV23)
        Me.TabPage2.Controls.Add(Me.TxtV22)
        Me.TabPage2.Controls.Add(Me.TxtV21)
        Me.TabPage2.Controls.Add(Me.LblV29)
        Me.TabPage2.Controls.Add(Me.Label44)
        Me.TabPage2.Controls.Add(Me.LblV28)
        Me.TabPage2.Controls.Add(Me.Label46)
        Me.TabPage2.Controls.Add(Me.LblV27)
        Me.TabPage2.Controls.Add(Me.Label48)
        Me.TabPage2.Controls.Add(Me.LblV26)
        Me.TabPage2.Controls.Add(Me.Label50)
        Me.TabPage2.Controls.Add(Me.LblV25)
        Me.TabPage2.Controls.Add(Me.Label52)
        Me.TabPage2.Controls.Add(Me.LblV24)
        Me.TabPage2.Controls.Add(Me.Label54)
        Me.TabPage2.Controls.Add(Me.LblV23)
        Me.TabPage2.Controls.Add(Me.Label56)
        Me.TabPage2.Controls.Add(Me.LblV22)
        Me.TabPage2.Controls.Add(Me.Label58)
        Me.TabPage2.Controls.Add(Me.LblV21)
        Me.TabPage2.Controls.Add(Me.Label60)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(472, 298)
        Me.TabPage2.TabIndex = 4
        Me.TabPage2.Text = "  21-30  "
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'LblV30
        '
        Me.LblV30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV30.ForeColor = System.Drawing.Color.Black
        Me.LblV30.Location = New System.Drawing.Point(408, 268)
        Me.LblV30.Name = "LblV30"
        Me.LblV30.Size = New System.Drawing.Size(35, 22)
        Me.LblV30.TabIndex = 253
        Me.LblV30.Text = "0"
        Me.LblV30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(71, 267)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(34, 22)
        Me.Label42.TabIndex = 252
        Me.Label42.Text = "30"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtV30
        '
        Me.TxtV30.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV30.Location = New System.Drawing.Point(105, 267)
        Me.TxtV30.MaxLength = 40
        Me.TxtV30.Name = "TxtV30"
        Me.TxtV30.Size = New System.Drawing.Size(302, 22)
        Me.TxtV30.TabIndex = 251
        '
        'TxtV29
        '
        Me.TxtV29.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV29.Location = New System.Drawing.Point(105, 239)
        Me.TxtV29.MaxLength = 40
        Me.TxtV29.Name = "TxtV29"
        Me.TxtV29.Size = New System.Drawing.Size(302, 22)
        Me.TxtV29.TabIndex = 248
        '
        'TxtV28
        '
        Me.TxtV28.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV28.Location = New System.Drawing.Point(105, 211)
        Me.TxtV28.MaxLength = 40
        Me.TxtV28.Name = "TxtV28"
        Me.TxtV28.Size = New System.Drawing.Size(302, 22)
        Me.TxtV28.TabIndex = 245
        '
        'TxtV27
        '
        Me.TxtV27.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV27.Location = New System.Drawing.Point(105, 183)
        Me.TxtV27.MaxLength = 40
        Me.TxtV27.Name = "TxtV27"
        Me.TxtV27.Size = New System.Drawing.Size(302, 22)
        Me.TxtV27.TabIndex = 242
        '
        'TxtV26
        '
        Me.TxtV26.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV26.Location = New System.Drawing.Point(105, 155)
        Me.TxtV26.MaxLength = 40
        Me.TxtV26.Name = "TxtV26"
        Me.TxtV26.Size = New System.Drawing.Size(302, 22)
        Me.TxtV26.TabIndex = 239
        '
        'TxtV25
        '
        Me.TxtV25.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV25.Location = New System.Drawing.Point(105, 127)
        Me.TxtV25.MaxLength = 40
        Me.TxtV25.Name = "TxtV25"
        Me.TxtV25.Size = New System.Drawing.Size(302, 22)
        Me.TxtV25.TabIndex = 236
        '
        'TxtV24
        '
        Me.TxtV24.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV24.Location = New System.Drawing.Point(105, 99)
        Me.TxtV24.MaxLength = 40
        Me.TxtV24.Name = "TxtV24"
        Me.TxtV24.Size = New System.Drawing.Size(302, 22)
        Me.TxtV24.TabIndex = 233
        '
        'TxtV23
        '
        Me.TxtV23.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV23.Location = New System.Drawing.Point(105, 71)
        Me.TxtV23.MaxLength = 40
        Me.TxtV23.Name = "TxtV23"
        Me.TxtV23.Size = New System.Drawing.Size(302, 22)
        Me.TxtV23.TabIndex = 230
        '
        'TxtV22
        '
        Me.TxtV22.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV22.Location = New System.Drawing.Point(105, 43)
        Me.TxtV22.MaxLength = 40
        Me.TxtV22.Name = "TxtV22"
        Me.TxtV22.Size = New System.Drawing.Size(302, 22)
        Me.TxtV22.TabIndex = 227
        '
        'TxtV21
        '
        Me.TxtV21.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV21.Location = New System.Drawing.Point(105, 15)
        Me.TxtV21.MaxLength = 40
        Me.TxtV21.Name = "TxtV21"
        Me.TxtV21.Size = New System.Drawing.Size(302, 22)
        Me.TxtV21.TabIndex = 224
        '
        'LblV29
        '
        Me.LblV29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV29.ForeColor = System.Drawing.Color.Black
        Me.LblV29.Location = New System.Drawing.Point(408, 240)
        Me.LblV29.Name = "LblV29"
        Me.LblV29.Size = New System.Drawing.Size(35, 22)
        Me.LblV29.TabIndex = 250
        Me.LblV29.Text = "0"
        Me.LblV29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(71, 239)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(34, 22)
        Me.Label44.TabIndex = 249
        Me.Label44.Text = "29"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV28
        '
        Me.LblV28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV28.ForeColor = System.Drawing.Color.Black
        Me.LblV28.Location = New System.Drawing.Point(408, 212)
        Me.LblV28.Name = "LblV28"
        Me.LblV28.Size = New System.Drawing.Size(35, 22)
        Me.LblV28.TabIndex = 247
        Me.LblV28.Text = "0"
        Me.LblV28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(71, 211)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(34, 22)
        Me.Label46.TabIndex = 246
        Me.Label46.Text = "28"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV27
        '
        Me.LblV27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV27.ForeColor = System.Drawing.Color.Black
        Me.LblV27.Location = New System.Drawing.Point(408, 184)
        Me.LblV27.Name = "LblV27"
        Me.LblV27.Size = New System.Drawing.Size(35, 22)
        Me.LblV27.TabIndex = 244
        Me.LblV27.Text = "0"
        Me.LblV27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(71, 183)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(34, 22)
        Me.Label48.TabIndex = 243
        Me.Label48.Text = "27"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV26
        '
        Me.LblV26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV26.ForeColor = System.Drawing.Color.Black
        Me.LblV26.Location = New System.Drawing.Point(408, 156)
        Me.LblV26.Name = "LblV26"
        Me.LblV26.Size = New System.Drawing.Size(35, 22)
        Me.LblV26.TabIndex = 241
        Me.LblV26.Text = "0"
        Me.LblV26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(71, 155)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(34, 22)
        Me.Label50.TabIndex = 240
        Me.Label50.Text = "26"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV25
        '
        Me.LblV25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV25.ForeColor = System.Drawing.Color.Black
        Me.LblV25.Location = New System.Drawing.Point(408, 128)
        Me.LblV25.Name = "LblV25"
        Me.LblV25.Size = New System.Drawing.Size(35, 22)
        Me.LblV25.TabIndex = 238
        Me.LblV25.Text = "0"
        Me.LblV25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(71, 127)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(34, 22)
        Me.Label52.TabIndex = 237
        Me.Label52.Text = "25"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV24
        '
        Me.LblV24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV24.ForeColor = System.Drawing.Color.Black
        Me.LblV24.Location = New System.Drawing.Point(408, 100)
        Me.LblV24.Name = "LblV24"
        Me.LblV24.Size = New System.Drawing.Size(35, 22)
        Me.LblV24.TabIndex = 235
        Me.LblV24.Text = "0"
        Me.LblV24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(71, 99)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(34, 22)
        Me.Label54.TabIndex = 234
        Me.Label54.Text = "24"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV23
        '
        Me.LblV23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV23.ForeColor = System.Drawing.Color.Black
        Me.LblV23.Location = New System.Drawing.Point(408, 72)
        Me.LblV23.Name = "LblV23"
        Me.LblV23.Size = New System.Drawing.Size(35, 22)
        Me.LblV23.TabIndex = 232
        Me.LblV23.Text = "0"
        Me.LblV23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(71, 71)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(34, 22)
        Me.Label56.TabIndex = 231
        Me.Label56.Text = "23"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV22
        '
        Me.LblV22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV22.ForeColor = System.Drawing.Color.Black
        Me.LblV22.Location = New System.Drawing.Point(408, 44)
        Me.LblV22.Name = "LblV22"
        Me.LblV22.Size = New System.Drawing.Size(35, 22)
        Me.LblV22.TabIndex = 229
        Me.LblV22.Text = "0"
        Me.LblV22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(71, 43)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(34, 22)
        Me.Label58.TabIndex = 228
        Me.Label58.Text = "22"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV21
        '
        Me.LblV21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV21.ForeColor = System.Drawing.Color.Black
        Me.LblV21.Location = New System.Drawing.Point(408, 16)
        Me.LblV21.Name = "LblV21"
        Me.LblV21.Size = New System.Drawing.Size(35, 22)
        Me.LblV21.TabIndex = 226
        Me.LblV21.Text = "0"
        Me.LblV21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(71, 15)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(34, 22)
        Me.Label60.TabIndex = 225
        Me.Label60.Text = "21"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.LblV40)
        Me.TabPage3.Controls.Add(Me.Label62)
        Me.TabPage3.Controls.Add(Me.TxtV40)
        Me.TabPage3.Controls.Add(Me.TxtV39)
        Me.TabPage3.Controls.Add(Me.TxtV38)
        Me.TabPage3.Controls.Add(Me.TxtV37)
        Me.TabPage3.Controls.Add(Me.TxtV36)
        Me.TabPage3.Controls.Add(Me.TxtV35)
        Me.TabPage3.Controls.Add(Me.TxtV34)
        Me.TabPage3.Controls.Add(Me.TxtV33)
        Me.TabPage3.Controls.Add(Me.TxtV32)
        Me.TabPage3.Controls.Add(Me.TxtV31)
        Me.TabPage3.Controls.Add(Me.LblV39)
        Me.TabPage3.Controls.Add(Me.Label64)
        Me.TabPage3.Controls.Add(Me.LblV38)
        Me.TabPage3.Controls.Add(Me.Label66)
        Me.TabPage3.Controls.Add(Me.LblV37)
        Me.TabPage3.Controls.Add(Me.Label68)
        Me.TabPage3.Controls.Add(Me.LblV36)
        Me.TabPage3.Controls.Add(Me.Label70)
        Me.TabPage3.Controls.Add(Me.LblV35)
        Me.TabPage3.Controls.Add(Me.Label72)
        Me.TabPage3.Controls.Add(Me.LblV34)
        Me.TabPage3.Controls.Add(Me.Label74)
        Me.TabPage3.Controls.Add(Me.LblV33)
        Me.TabPage3.Controls.Add(Me.Label76)
        Me.TabPage3.Controls.Add(Me.LblV32)
        Me.TabPage3.Controls.Add(Me.Label78)
        Me.TabPage3.Controls.Add(Me.LblV31)
        Me.TabPage3.Controls.Add(Me.Label80)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(472, 298)
        Me.TabPage3.TabIndex = 5
        Me.TabPage3.Text = "  31-40  "
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'LblV40
        '
        Me.LblV40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV40.ForeColor = System.Drawing.Color.Black
        Me.LblV40.Location = New System.Drawing.Point(408, 268)
        Me.LblV40.Name = "LblV40"
        Me.LblV40.Size = New System.Drawing.Size(35, 22)
        Me.LblV40.TabIndex = 283
        Me.LblV40.Text = "0"
        Me.LblV40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(71, 267)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(34, 22)
        Me.Label62.TabIndex = 282
        Me.Label62.Text = "40"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtV40
        '
        Me.TxtV40.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV40.Location = New System.Drawing.Point(105, 267)
        Me.TxtV40.MaxLength = 40
        Me.TxtV40.Name = "TxtV40"
        Me.TxtV40.Size = New System.Drawing.Size(302, 22)
        Me.TxtV40.TabIndex = 281
        '
        'TxtV39
        '
        Me.TxtV39.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV39.Location = New System.Drawing.Point(105, 239)
        Me.TxtV39.MaxLength = 40
        Me.TxtV39.Name = "TxtV39"
        Me.TxtV39.Size = New System.Drawing.Size(302, 22)
        Me.TxtV39.TabIndex = 278
        '
        'TxtV38
        '
        Me.TxtV38.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV38.Location = New System.Drawing.Point(105, 211)
        Me.TxtV38.MaxLength = 40
        Me.TxtV38.Name = "TxtV38"
        Me.TxtV38.Size = New System.Drawing.Size(302, 22)
        Me.TxtV38.TabIndex = 275
        '
        'TxtV37
        '
        Me.TxtV37.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV37.Location = New System.Drawing.Point(105, 183)
        Me.TxtV37.MaxLength = 40
        Me.TxtV37.Name = "TxtV37"
        Me.TxtV37.Size = New System.Drawing.Size(302, 22)
        Me.TxtV37.TabIndex = 272
        '
        'TxtV36
        '
        Me.TxtV36.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV36.Location = New System.Drawing.Point(105, 155)
        Me.TxtV36.MaxLength = 40
        Me.TxtV36.Name = "TxtV36"
        Me.TxtV36.Size = New System.Drawing.Size(302, 22)
        Me.TxtV36.TabIndex = 269
        '
        'TxtV35
        '
        Me.TxtV35.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV35.Location = New System.Drawing.Point(105, 127)
        Me.TxtV35.MaxLength = 40
        Me.TxtV35.Name = "TxtV35"
        Me.TxtV35.Size = New System.Drawing.Size(302, 22)
        Me.TxtV35.TabIndex = 266
        '
        'TxtV34
        '
        Me.TxtV34.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV34.Location = New System.Drawing.Point(105, 99)
        Me.TxtV34.MaxLength = 40
        Me.TxtV34.Name = "TxtV34"
        Me.TxtV34.Size = New System.Drawing.Size(302, 22)
        Me.TxtV34.TabIndex = 263
        '
        'TxtV33
        '
        Me.TxtV33.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV33.Location = New System.Drawing.Point(105, 71)
        Me.TxtV33.MaxLength = 40
        Me.TxtV33.Name = "TxtV33"
        Me.TxtV33.Size = New System.Drawing.Size(302, 22)
        Me.TxtV33.TabIndex = 260
        '
        'TxtV32
        '
        Me.TxtV32.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV32.Location = New System.Drawing.Point(105, 43)
        Me.TxtV32.MaxLength = 40
        Me.TxtV32.Name = "TxtV32"
        Me.TxtV32.Size = New System.Drawing.Size(302, 22)
        Me.TxtV32.TabIndex = 257
        '
        'TxtV31
        '
        Me.TxtV31.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtV31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtV31.Location = New System.Drawing.Point(105, 15)
        Me.TxtV31.MaxLength = 40
        Me.TxtV31.Name = "TxtV31"
        Me.TxtV31.Size = New System.Drawing.Size(302, 22)
        Me.TxtV31.TabIndex = 254
        '
        'LblV39
        '
        Me.LblV39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV39.ForeColor = System.Drawing.Color.Black
        Me.LblV39.Location = New System.Drawing.Point(408, 240)
        Me.LblV39.Name = "LblV39"
        Me.LblV39.Size = New System.Drawing.Size(35, 22)
        Me.LblV39.TabIndex = 280
        Me.LblV39.Text = "0"
        Me.LblV39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(71, 239)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(34, 22)
        Me.Label64.TabIndex = 279
        Me.Label64.Text = "39"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV38
        '
        Me.LblV38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV38.ForeColor = System.Drawing.Color.Black
        Me.LblV38.Location = New System.Drawing.Point(408, 212)
        Me.LblV38.Name = "LblV38"
        Me.LblV38.Size = New System.Drawing.Size(35, 22)
        Me.LblV38.TabIndex = 277
        Me.LblV38.Text = "0"
        Me.LblV38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(71, 211)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(34, 22)
        Me.Label66.TabIndex = 276
        Me.Label66.Text = "38"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV37
        '
        Me.LblV37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV37.ForeColor = System.Drawing.Color.Black
        Me.LblV37.Location = New System.Drawing.Point(408, 184)
        Me.LblV37.Name = "LblV37"
        Me.LblV37.Size = New System.Drawing.Size(35, 22)
        Me.LblV37.TabIndex = 274
        Me.LblV37.Text = "0"
        Me.LblV37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(71, 183)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(34, 22)
        Me.Label68.TabIndex = 273
        Me.Label68.Text = "37"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV36
        '
        Me.LblV36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV36.ForeColor = System.Drawing.Color.Black
        Me.LblV36.Location = New System.Drawing.Point(408, 156)
        Me.LblV36.Name = "LblV36"
        Me.LblV36.Size = New System.Drawing.Size(35, 22)
        Me.LblV36.TabIndex = 271
        Me.LblV36.Text = "0"
        Me.LblV36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(71, 155)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(34, 22)
        Me.Label70.TabIndex = 270
        Me.Label70.Text = "36"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV35
        '
        Me.LblV35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV35.ForeColor = System.Drawing.Color.Black
        Me.LblV35.Location = New System.Drawing.Point(408, 128)
        Me.LblV35.Name = "LblV35"
        Me.LblV35.Size = New System.Drawing.Size(35, 22)
        Me.LblV35.TabIndex = 268
        Me.LblV35.Text = "0"
        Me.LblV35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(71, 127)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(34, 22)
        Me.Label72.TabIndex = 267
        Me.Label72.Text = "35"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV34
        '
        Me.LblV34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV34.ForeColor = System.Drawing.Color.Black
        Me.LblV34.Location = New System.Drawing.Point(408, 100)
        Me.LblV34.Name = "LblV34"
        Me.LblV34.Size = New System.Drawing.Size(35, 22)
        Me.LblV34.TabIndex = 265
        Me.LblV34.Text = "0"
        Me.LblV34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(71, 99)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(34, 22)
        Me.Label74.TabIndex = 264
        Me.Label74.Text = "34"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV33
        '
        Me.LblV33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV33.ForeColor = System.Drawing.Color.Black
        Me.LblV33.Location = New System.Drawing.Point(408, 72)
        Me.LblV33.Name = "LblV33"
        Me.LblV33.Size = New System.Drawing.Size(35, 22)
        Me.LblV33.TabIndex = 262
        Me.LblV33.Text = "0"
        Me.LblV33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Location = New System.Drawing.Point(71, 71)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(34, 22)
        Me.Label76.TabIndex = 261
        Me.Label76.Text = "33"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV32
        '
        Me.LblV32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV32.ForeColor = System.Drawing.Color.Black
        Me.LblV32.Location = New System.Drawing.Point(408, 44)
        Me.LblV32.Name = "LblV32"
        Me.LblV32.Size = New System.Drawing.Size(35, 22)
        Me.LblV32.TabIndex = 259
        Me.LblV32.Text = "0"
        Me.LblV32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(71, 43)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(34, 22)
        Me.Label78.TabIndex = 258
        Me.Label78.Text = "32"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV31
        '
        Me.LblV31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV31.ForeColor = System.Drawing.Color.Black
        Me.LblV31.Location = New System.Drawing.Point(408, 16)
        Me.LblV31.Name = "LblV31"
        Me.LblV31.Size = New System.Drawing.Size(35, 22)
        Me.LblV31.TabIndex = 256
        Me.LblV31.Text = "0"
        Me.LblV31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Location = New System.Drawing.Point(71, 15)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(34, 22)
        Me.Label80.TabIndex = 255
        Me.Label80.Text = "31"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ChkEnviar
        '
        Me.ChkEnviar.AutoSize = True
        Me.ChkEnviar.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkEnviar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkEnviar.Location = New System.Drawing.Point(340, 85)
        Me.ChkEnviar.Name = "ChkEnviar"
        Me.ChkEnviar.Size = New System.Drawing.Size(66, 19)
        Me.ChkEnviar.TabIndex = 101
        Me.ChkEnviar.Text = "Enviar"
        Me.ChkEnviar.UseVisualStyleBackColor = True
        '
        'TxtDescricao
        '
        Me.TxtDescricao.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtDescricao.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDescricao.Location = New System.Drawing.Point(163, 57)
        Me.TxtDescricao.MaxLength = 30
        Me.TxtDescricao.Name = "TxtDescricao"
        Me.TxtDescricao.Size = New System.Drawing.Size(243, 22)
        Me.TxtDescricao.TabIndex = 99
        '
        'TxtCodigo
        '
        Me.TxtCodigo.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtCodigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodigo.Location = New System.Drawing.Point(163, 29)
        Me.TxtCodigo.MaxLength = 30
        Me.TxtCodigo.Name = "TxtCodigo"
        Me.TxtCodigo.Size = New System.Drawing.Size(243, 22)
        Me.TxtCodigo.TabIndex = 98
        '
        'LblDescricao
        '
        Me.LblDescricao.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescricao.ForeColor = System.Drawing.Color.Black
        Me.LblDescricao.Location = New System.Drawing.Point(48, 60)
        Me.LblDescricao.Name = "LblDescricao"
        Me.LblDescricao.Size = New System.Drawing.Size(109, 17)
        Me.LblDescricao.TabIndex = 96
        Me.LblDescricao.Text = "Descrição"
        '
        'LblCodigo
        '
        Me.LblCodigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.ForeColor = System.Drawing.Color.Black
        Me.LblCodigo.Location = New System.Drawing.Point(48, 29)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(109, 17)
        Me.LblCodigo.TabIndex = 94
        Me.LblCodigo.Text = "Código"
        '
        'PnlInferiorDir
        '
        Me.PnlInferiorDir.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PnlInferiorDir.Controls.Add(Me.PBReceber)
        Me.PnlInferiorDir.Controls.Add(Me.PBEnviar)
        Me.PnlInferiorDir.Controls.Add(Me.PBEliminar)
        Me.PnlInferiorDir.Controls.Add(Me.PBGuardar)
        Me.PnlInferiorDir.Controls.Add(Me.PBAdicionar)
        Me.PnlInferiorDir.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlInferiorDir.Location = New System.Drawing.Point(0, 434)
        Me.PnlInferiorDir.Name = "PnlInferiorDir"
        Me.PnlInferiorDir.Size = New System.Drawing.Size(480, 45)
        Me.PnlInferiorDir.TabIndex = 60
        '
        'PBReceber
        '
        Me.PBReceber.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBReceber.Image = CType(resources.GetObject("PBReceber.Image"), System.Drawing.Image)
        Me.PBReceber.Location = New System.Drawing.Point(270, 6)
        Me.PBReceber.Name = "PBReceber"
        Me.PBReceber.Size = New System.Drawing.Size(34, 35)
        Me.PBReceber.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBReceber.TabIndex = 28
        Me.PBReceber.TabStop = False
        '
        'PBEnviar
        '
        Me.PBEnviar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBEnviar.Image = CType(resources.GetObject("PBEnviar.Image"), System.Drawing.Image)
        Me.PBEnviar.Location = New System.Drawing.Point(206, 6)
        Me.PBEnviar.Name = "PBEnviar"
        Me.PBEnviar.Size = New System.Drawing.Size(34, 35)
        Me.PBEnviar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBEnviar.TabIndex = 27
        Me.PBEnviar.TabStop = False
        '
        'PBEliminar
        '
        Me.PBEliminar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBEliminar.Image = CType(resources.GetObject("PBEliminar.Image"), System.Drawing.Image)
        Me.PBEliminar.Location = New System.Drawing.Point(143, 6)
        Me.PBEliminar.Name = "PBEliminar"
        Me.PBEliminar.Size = New System.Drawing.Size(34, 35)
        Me.PBEliminar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBEliminar.TabIndex = 22
        Me.PBEliminar.TabStop = False
        '
        'PBGuardar
        '
        Me.PBGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBGuardar.Image = CType(resources.GetObject("PBGuardar.Image"), System.Drawing.Image)
        Me.PBGuardar.Location = New System.Drawing.Point(75, 6)
        Me.PBGuardar.Name = "PBGuardar"
        Me.PBGuardar.Size = New System.Drawing.Size(34, 35)
        Me.PBGuardar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBGuardar.TabIndex = 21
        Me.PBGuardar.TabStop = False
        '
        'PBAdicionar
        '
        Me.PBAdicionar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBAdicionar.Image = CType(resources.GetObject("PBAdicionar.Image"), System.Drawing.Image)
        Me.PBAdicionar.Location = New System.Drawing.Point(12, 6)
        Me.PBAdicionar.Name = "PBAdicionar"
        Me.PBAdicionar.Size = New System.Drawing.Size(34, 35)
        Me.PBAdicionar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBAdicionar.TabIndex = 20
        Me.PBAdicionar.TabStop = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.DesselecionarTodosToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(180, 48)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Image = CType(resources.GetObject("ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(179, 22)
        Me.ToolStripMenuItem1.Text = "Selecionar todos"
        '
        'DesselecionarTodosToolStripMenuItem
        '
        Me.DesselecionarTodosToolStripMenuItem.Image = CType(resources.GetObject("DesselecionarTodosToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DesselecionarTodosToolStripMenuItem.Name = "DesselecionarTodosToolStripMenuItem"
        Me.DesselecionarTodosToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.DesselecionarTodosToolStripMenuItem.Text = "Desselecionar todos"
        '
        'FrmIngredientes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1115, 517)
        Me.Controls.Add(Me.PnlDados)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PnlSuperior)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmIngredientes"
        Me.Text = "FrmIngredientes"
        Me.PnlSuperior.ResumeLayout(False)
        CType(Me.PBClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.DGVIngredientes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlSuperiorBlack.ResumeLayout(False)
        Me.PnlSuperiorBlack.PerformLayout()
        CType(Me.PBApagarProcura, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlDados.ResumeLayout(False)
        Me.PnlDados.PerformLayout()
        Me.TCIngredientes.ResumeLayout(False)
        Me.TPBarra.ResumeLayout(False)
        Me.TPBarra.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.PnlInferiorDir.ResumeLayout(False)
        CType(Me.PBReceber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEnviar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBAdicionar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
