<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Atualizar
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Atualizar))
        Me.LblDesc = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblEstado = New System.Windows.Forms.Label()
        Me.lblTempoRestante = New System.Windows.Forms.Label()
        Me.lblTempoDecorrido = New System.Windows.Forms.Label()
        Me.pgbarDownload = New System.Windows.Forms.ProgressBar()
        Me.LblZero = New System.Windows.Forms.Label()
        Me.Lbl100 = New System.Windows.Forms.Label()
        Me.txtOrigemDownload = New System.Windows.Forms.TextBox()
        Me.txtDestinoDownload = New System.Windows.Forms.TextBox()
        Me.lblProgresso = New System.Windows.Forms.Label()
        Me.LblDesc1 = New System.Windows.Forms.Label()
        Me.LblDesc2 = New System.Windows.Forms.Label()
        Me.LblNCyrelin = New System.Windows.Forms.Label()
        Me.LblTempo1 = New System.Windows.Forms.Label()
        Me.LblTempo2 = New System.Windows.Forms.Label()
        Me.RSBorderForm = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblDesc
        '
        Me.LblDesc.AutoEllipsis = True
        Me.LblDesc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDesc.Location = New System.Drawing.Point(31, 62)
        Me.LblDesc.Name = "LblDesc"
        Me.LblDesc.Size = New System.Drawing.Size(303, 21)
        Me.LblDesc.TabIndex = 210
        Me.LblDesc.Text = "texto aqui"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.atualizacao
        Me.PictureBox1.Location = New System.Drawing.Point(40, 20)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(21, 20)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 209
        Me.PictureBox1.TabStop = False
        '
        'lblEstado
        '
        Me.lblEstado.AutoEllipsis = True
        Me.lblEstado.BackColor = System.Drawing.Color.Transparent
        Me.lblEstado.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstado.Location = New System.Drawing.Point(78, 17)
        Me.lblEstado.Name = "lblEstado"
        Me.lblEstado.Size = New System.Drawing.Size(256, 21)
        Me.lblEstado.TabIndex = 208
        Me.lblEstado.Text = "Status: Idle"
        '
        'lblTempoRestante
        '
        Me.lblTempoRestante.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTempoRestante.Location = New System.Drawing.Point(213, 131)
        Me.lblTempoRestante.Name = "lblTempoRestante"
        Me.lblTempoRestante.Size = New System.Drawing.Size(93, 21)
        Me.lblTempoRestante.TabIndex = 213
        Me.lblTempoRestante.Text = "Tempo restante:"
        '
        'lblTempoDecorrido
        '
        Me.lblTempoDecorrido.AutoEllipsis = True
        Me.lblTempoDecorrido.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTempoDecorrido.Location = New System.Drawing.Point(29, 131)
        Me.lblTempoDecorrido.Name = "lblTempoDecorrido"
        Me.lblTempoDecorrido.Size = New System.Drawing.Size(142, 21)
        Me.lblTempoDecorrido.TabIndex = 212
        Me.lblTempoDecorrido.Text = "Tempo decorrido:"
        '
        'pgbarDownload
        '
        Me.pgbarDownload.Location = New System.Drawing.Point(28, 155)
        Me.pgbarDownload.Name = "pgbarDownload"
        Me.pgbarDownload.Size = New System.Drawing.Size(306, 21)
        Me.pgbarDownload.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pgbarDownload.TabIndex = 211
        '
        'LblZero
        '
        Me.LblZero.AutoEllipsis = True
        Me.LblZero.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblZero.ForeColor = System.Drawing.Color.Silver
        Me.LblZero.Location = New System.Drawing.Point(25, 179)
        Me.LblZero.Name = "LblZero"
        Me.LblZero.Size = New System.Drawing.Size(35, 16)
        Me.LblZero.TabIndex = 214
        Me.LblZero.Text = "0%"
        Me.LblZero.Visible = False
        '
        'Lbl100
        '
        Me.Lbl100.AutoEllipsis = True
        Me.Lbl100.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl100.ForeColor = System.Drawing.Color.Silver
        Me.Lbl100.Location = New System.Drawing.Point(300, 179)
        Me.Lbl100.Name = "Lbl100"
        Me.Lbl100.Size = New System.Drawing.Size(35, 16)
        Me.Lbl100.TabIndex = 215
        Me.Lbl100.Text = "100%"
        Me.Lbl100.Visible = False
        '
        'txtOrigemDownload
        '
        Me.txtOrigemDownload.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOrigemDownload.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOrigemDownload.Location = New System.Drawing.Point(-206, 203)
        Me.txtOrigemDownload.Name = "txtOrigemDownload"
        Me.txtOrigemDownload.Size = New System.Drawing.Size(776, 20)
        Me.txtOrigemDownload.TabIndex = 216
        Me.txtOrigemDownload.Text = "http://firmware.example/Cyrelin/CYRELIN.zip"
        Me.txtOrigemDownload.WordWrap = False
        '
        'txtDestinoDownload
        '
        Me.txtDestinoDownload.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDestinoDownload.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDestinoDownload.Location = New System.Drawing.Point(-73, 203)
        Me.txtDestinoDownload.Name = "txtDestinoDownload"
        Me.txtDestinoDownload.Size = New System.Drawing.Size(510, 20)
        Me.txtDestinoDownload.TabIndex = 217
        '
        'lblProgresso
        '
        Me.lblProgresso.AutoEllipsis = True
        Me.lblProgresso.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgresso.Location = New System.Drawing.Point(57, 178)
        Me.lblProgresso.Name = "lblProgresso"
        Me.lblProgresso.Size = New System.Drawing.Size(227, 15)
        Me.lblProgresso.TabIndex = 218
        Me.lblProgresso.Text = "Progresso : 0%"
        Me.lblProgresso.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblProgresso.Visible = False
        '
        'LblDesc1
        '
        Me.LblDesc1.AutoEllipsis = True
        Me.LblDesc1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDesc1.Location = New System.Drawing.Point(31, 83)
        Me.LblDesc1.Name = "LblDesc1"
        Me.LblDesc1.Size = New System.Drawing.Size(54, 21)
        Me.LblDesc1.TabIndex = 219
        Me.LblDesc1.Text = "software"
        '
        'LblDesc2
        '
        Me.LblDesc2.AutoEllipsis = True
        Me.LblDesc2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDesc2.Location = New System.Drawing.Point(130, 82)
        Me.LblDesc2.Name = "LblDesc2"
        Me.LblDesc2.Size = New System.Drawing.Size(204, 21)
        Me.LblDesc2.TabIndex = 220
        Me.LblDesc2.Text = "texto aqui"
        '
        'LblNCyrelin
        '
        Me.LblNCyrelin.AutoEllipsis = True
        Me.LblNCyrelin.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNCyrelin.Location = New System.Drawing.Point(86, 83)
        Me.LblNCyrelin.Name = "LblNCyrelin"
        Me.LblNCyrelin.Size = New System.Drawing.Size(59, 21)
        Me.LblNCyrelin.TabIndex = 221
        Me.LblNCyrelin.Text = "CYRELIN"
        '
        'LblTempo1
        '
        Me.LblTempo1.AutoEllipsis = True
        Me.LblTempo1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTempo1.Location = New System.Drawing.Point(175, 131)
        Me.LblTempo1.Name = "LblTempo1"
        Me.LblTempo1.Size = New System.Drawing.Size(31, 21)
        Me.LblTempo1.TabIndex = 222
        Me.LblTempo1.Text = "0"
        '
        'LblTempo2
        '
        Me.LblTempo2.AutoEllipsis = True
        Me.LblTempo2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTempo2.Location = New System.Drawing.Point(310, 131)
        Me.LblTempo2.Name = "LblTempo2"
        Me.LblTempo2.Size = New System.Drawing.Size(24, 21)
        Me.LblTempo2.TabIndex = 223
        Me.LblTempo2.Text = "0"
        '
        'RSBorderForm
        '
        Me.RSBorderForm.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RSBorderForm.CornerRadius = 1
        Me.RSBorderForm.Location = New System.Drawing.Point(1, 1)
        Me.RSBorderForm.Name = "RSBorderForm"
        Me.RSBorderForm.Size = New System.Drawing.Size(362, 195)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSBorderForm})
        Me.ShapeContainer1.Size = New System.Drawing.Size(365, 198)
        Me.ShapeContainer1.TabIndex = 224
        Me.ShapeContainer1.TabStop = False
        '
        'Atualizar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(365, 198)
        Me.Controls.Add(Me.LblDesc2)
        Me.Controls.Add(Me.LblTempo2)
        Me.Controls.Add(Me.LblTempo1)
        Me.Controls.Add(Me.LblNCyrelin)
        Me.Controls.Add(Me.LblDesc1)
        Me.Controls.Add(Me.lblProgresso)
        Me.Controls.Add(Me.txtDestinoDownload)
        Me.Controls.Add(Me.txtOrigemDownload)
        Me.Controls.Add(Me.Lbl100)
        Me.Controls.Add(Me.LblZero)
        Me.Controls.Add(Me.lblTempoRestante)
        Me.Controls.Add(Me.lblTempoDecorrido)
        Me.Controls.Add(Me.pgbarDownload)
        Me.Controls.Add(Me.LblDesc)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblEstado)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Atualizar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Atualizar"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblDesc As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents lblEstado As Label
    Friend WithEvents lblTempoRestante As Label
    Friend WithEvents lblTempoDecorrido As Label
    Friend WithEvents pgbarDownload As ProgressBar
    Friend WithEvents LblZero As Label
    Friend WithEvents Lbl100 As Label
    Friend WithEvents txtOrigemDownload As TextBox
    Friend WithEvents txtDestinoDownload As TextBox
    Friend WithEvents lblProgresso As Label
    Friend WithEvents LblDesc1 As Label
    Friend WithEvents LblDesc2 As Label
    Friend WithEvents LblNCyrelin As Label
    Friend WithEvents LblTempo1 As Label
    Friend WithEvents LblTempo2 As Label
    Friend WithEvents RSBorderForm As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
End Class
