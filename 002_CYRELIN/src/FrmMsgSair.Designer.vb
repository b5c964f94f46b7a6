<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMsgSair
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMsgSair))
        Me.PnlSuperior = New System.Windows.Forms.Panel()
        Me.lblSuperior = New System.Windows.Forms.Label()
        Me.pnlPrincipal = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PnlStatus = New System.Windows.Forms.Panel()
        Me.BtnCancelar = New System.Windows.Forms.Button()
        Me.BtnConfirmar = New System.Windows.Forms.Button()
        Me.lblMsg = New System.Windows.Forms.Label()
        Me.lblValores = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.txtValores = New System.Windows.Forms.TextBox()
        Me.txtVisao = New System.Windows.Forms.TextBox()
        Me.txtMissao = New System.Windows.Forms.TextBox()
        Me.PnlSuperior.SuspendLayout()
        Me.pnlPrincipal.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlStatus.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PnlSuperior
        '
        Me.PnlSuperior.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.PnlSuperior.Controls.Add(Me.lblSuperior)
        Me.PnlSuperior.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlSuperior.Location = New System.Drawing.Point(0, 0)
        Me.PnlSuperior.Name = "PnlSuperior"
        Me.PnlSuperior.Size = New System.Drawing.Size(424, 41)
        Me.PnlSuperior.TabIndex = 8
        '
        'lblSuperior
        '
        Me.lblSuperior.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSuperior.ForeColor = System.Drawing.Color.White
        Me.lblSuperior.Location = New System.Drawing.Point(0, 9)
        Me.lblSuperior.Name = "lblSuperior"
        Me.lblSuperior.Size = New System.Drawing.Size(424, 23)
        Me.lblSuperior.TabIndex = 4
        Me.lblSuperior.Text = "ATENÇÃO"
        Me.lblSuperior.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlPrincipal
        '
        Me.pnlPrincipal.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.pnlPrincipal.Controls.Add(Me.PictureBox1)
        Me.pnlPrincipal.Controls.Add(Me.PnlStatus)
        Me.pnlPrincipal.Controls.Add(Me.lblMsg)
        Me.pnlPrincipal.Controls.Add(Me.lblValores)
        Me.pnlPrincipal.Controls.Add(Me.PictureBox4)
        Me.pnlPrincipal.Controls.Add(Me.txtValores)
        Me.pnlPrincipal.Controls.Add(Me.txtVisao)
        Me.pnlPrincipal.Controls.Add(Me.txtMissao)
        Me.pnlPrincipal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlPrincipal.Location = New System.Drawing.Point(0, 41)
        Me.pnlPrincipal.Name = "pnlPrincipal"
        Me.pnlPrincipal.Size = New System.Drawing.Size(424, 187)
        Me.pnlPrincipal.TabIndex = 12
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(141, 96)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 20
        Me.PictureBox1.TabStop = False
        '
        'PnlStatus
        '
        Me.PnlStatus.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PnlStatus.Controls.Add(Me.BtnCancelar)
        Me.PnlStatus.Controls.Add(Me.BtnConfirmar)
        Me.PnlStatus.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlStatus.Location = New System.Drawing.Point(0, 127)
        Me.PnlStatus.Name = "PnlStatus"
        Me.PnlStatus.Size = New System.Drawing.Size(424, 60)
        Me.PnlStatus.TabIndex = 19
        '
        'BtnCancelar
        '
        Me.BtnCancelar.FlatAppearance.BorderSize = 0
        Me.BtnCancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCancelar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancelar.ForeColor = System.Drawing.Color.White
        Me.BtnCancelar.Image = CType(resources.GetObject("BtnCancelar.Image"), System.Drawing.Image)
        Me.BtnCancelar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCancelar.Location = New System.Drawing.Point(261, 6)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.Size = New System.Drawing.Size(151, 47)
        Me.BtnCancelar.TabIndex = 27
        Me.BtnCancelar.Text = "Cancelar"
        Me.BtnCancelar.UseVisualStyleBackColor = True
        '
        'BtnConfirmar
        '
        Me.BtnConfirmar.FlatAppearance.BorderSize = 0
        Me.BtnConfirmar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnConfirmar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnConfirmar.ForeColor = System.Drawing.Color.White
        Me.BtnConfirmar.Image = CType(resources.GetObject("BtnConfirmar.Image"), System.Drawing.Image)
        Me.BtnConfirmar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnConfirmar.Location = New System.Drawing.Point(16, 6)
        Me.BtnConfirmar.Name = "BtnConfirmar"
        Me.BtnConfirmar.Size = New System.Drawing.Size(151, 47)
        Me.BtnConfirmar.TabIndex = 26
        Me.BtnConfirmar.Text = "Confirmar"
        Me.BtnConfirmar.UseVisualStyleBackColor = True
        '
        'lblMsg
        '
        Me.lblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.ForeColor = System.Drawing.Color.White
        Me.lblMsg.Location = New System.Drawing.Point(163, 15)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(249, 96)
        Me.lblMsg.TabIndex = 17
        Me.lblMsg.Text = "Texto Msg"
        Me.lblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblValores
        '
        Me.lblValores.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValores.ForeColor = System.Drawing.Color.White
        Me.lblValores.Location = New System.Drawing.Point(3132, 20)
        Me.lblValores.Name = "lblValores"
        Me.lblValores.Size = New System.Drawing.Size(298, 23)
        Me.lblValores.TabIndex = 16
        Me.lblValores.Text = "VALORES"
        Me.lblValores.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(3131, 18)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(298, 296)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox4.TabIndex = 13
        Me.PictureBox4.TabStop = False
        '
        'txtValores
        '
        Me.txtValores.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.txtValores.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtValores.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValores.ForeColor = System.Drawing.Color.White
        Me.txtValores.Location = New System.Drawing.Point(3612, 19)
        Me.txtValores.Multiline = True
        Me.txtValores.Name = "txtValores"
        Me.txtValores.ReadOnly = True
        Me.txtValores.Size = New System.Drawing.Size(313, 293)
        Me.txtValores.TabIndex = 12
        '
        'txtVisao
        '
        Me.txtVisao.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.txtVisao.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtVisao.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVisao.ForeColor = System.Drawing.Color.White
        Me.txtVisao.Location = New System.Drawing.Point(2435, 17)
        Me.txtVisao.Multiline = True
        Me.txtVisao.Name = "txtVisao"
        Me.txtVisao.ReadOnly = True
        Me.txtVisao.Size = New System.Drawing.Size(491, 293)
        Me.txtVisao.TabIndex = 10
        '
        'txtMissao
        '
        Me.txtMissao.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.txtMissao.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMissao.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMissao.ForeColor = System.Drawing.Color.White
        Me.txtMissao.Location = New System.Drawing.Point(1437, 18)
        Me.txtMissao.Multiline = True
        Me.txtMissao.Name = "txtMissao"
        Me.txtMissao.ReadOnly = True
        Me.txtMissao.Size = New System.Drawing.Size(491, 293)
        Me.txtMissao.TabIndex = 7
        '
        'FrmMsgSair
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 228)
        Me.Controls.Add(Me.pnlPrincipal)
        Me.Controls.Add(Me.PnlSuperior)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmMsgSair"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CYRELIN"
        Me.PnlSuperior.ResumeLayout(False)
        Me.pnlPrincipal.ResumeLayout(False)
        Me.pnlPrincipal.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlStatus.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents PnlSuperior As Panel
    Friend WithEvents lblSuperior As Label
    Friend WithEvents pnlPrincipal As Panel
    Private WithEvents PnlStatus As Panel
    Private WithEvents BtnCancelar As Button
    Private WithEvents BtnConfirmar As Button
    Friend WithEvents lblMsg As Label
    Friend WithEvents lblValores As Label
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents txtValores As TextBox
    Friend WithEvents txtVisao As TextBox
    Friend WithEvents txtMissao As TextBox
    Friend WithEvents PictureBox1 As PictureBox
End Class
