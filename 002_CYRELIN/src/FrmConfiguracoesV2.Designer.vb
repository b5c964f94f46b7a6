<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmConfiguracoesV2
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.'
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

    'Exigido pelo Windows Form Designer'
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer.'
    'Pode ser modificado usando o Windows Form Designer.  '
    'Não o modifique usando o editor de códigos.'
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmConfiguracoesV2))
        Me.PnlSuperior = New System.Windows.Forms.Panel()
        Me.LblNome = New System.Windows.Forms.Label()
        Me.PnlSuperiorBlack = New System.Windows.Forms.Panel()
        Me.PBCancel = New System.Windows.Forms.PictureBox()
        Me.LblCancelar = New System.Windows.Forms.Label()
        Me.PBVoltar = New System.Windows.Forms.PictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.LblConfig5 = New System.Windows.Forms.Label()
        Me.LblConfig4 = New System.Windows.Forms.Label()
        Me.LblConfig3 = New System.Windows.Forms.Label()
        Me.LblConfig2 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.PnlBarraBotoes = New System.Windows.Forms.Panel()
        Me.LblConfig1 = New System.Windows.Forms.Label()
        Me.LblConfig0 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.LblGeral = New System.Windows.Forms.Label()
        Me.PnlEsquerdo = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PnlSuperior.SuspendLayout()
        Me.PnlSuperiorBlack.SuspendLayout()
        CType(Me.PBCancel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBVoltar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.PnlEsquerdo.SuspendLayout()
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
        Me.LblNome.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNome.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LblNome.Location = New System.Drawing.Point(12, 9)
        Me.LblNome.Name = "LblNome"
        Me.LblNome.Size = New System.Drawing.Size(218, 22)
        Me.LblNome.TabIndex = 91
        Me.LblNome.Text = "CONFIGURAÇÕES"
        Me.LblNome.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PnlSuperiorBlack
        '
        Me.PnlSuperiorBlack.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.PnlSuperiorBlack.Controls.Add(Me.PBCancel)
        Me.PnlSuperiorBlack.Controls.Add(Me.LblCancelar)
        Me.PnlSuperiorBlack.Controls.Add(Me.PBVoltar)
        Me.PnlSuperiorBlack.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlSuperiorBlack.Location = New System.Drawing.Point(0, 542)
        Me.PnlSuperiorBlack.Name = "PnlSuperiorBlack"
        Me.PnlSuperiorBlack.Size = New System.Drawing.Size(1200, 58)
        Me.PnlSuperiorBlack.TabIndex = 100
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
        Me.LblCancelar.Font = New System.Drawing.Font("Montserrat", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCancelar.ForeColor = System.Drawing.Color.Black
        Me.LblCancelar.Location = New System.Drawing.Point(48, 18)
        Me.LblCancelar.Name = "LblCancelar"
        Me.LblCancelar.Size = New System.Drawing.Size(92, 19)
        Me.LblCancelar.TabIndex = 165
        Me.LblCancelar.Text = "VOLTAR"
        Me.LblCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PBVoltar
        '
        Me.PBVoltar.BackColor = System.Drawing.Color.White
        Me.PBVoltar.Image = CType(resources.GetObject("PBVoltar.Image"), System.Drawing.Image)
        Me.PBVoltar.Location = New System.Drawing.Point(22, 5)
        Me.PBVoltar.Name = "PBVoltar"
        Me.PBVoltar.Size = New System.Drawing.Size(130, 44)
        Me.PBVoltar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBVoltar.TabIndex = 96
        Me.PBVoltar.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(0, 41)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(22, 501)
        Me.Panel3.TabIndex = 101
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel6.Controls.Add(Me.LblConfig5)
        Me.Panel6.Controls.Add(Me.LblConfig4)
        Me.Panel6.Controls.Add(Me.LblConfig3)
        Me.Panel6.Controls.Add(Me.LblConfig2)
        Me.Panel6.Controls.Add(Me.Panel7)
        Me.Panel6.Controls.Add(Me.Panel5)
        Me.Panel6.Controls.Add(Me.PnlBarraBotoes)
        Me.Panel6.Controls.Add(Me.LblConfig1)
        Me.Panel6.Controls.Add(Me.LblConfig0)
        Me.Panel6.Controls.Add(Me.Panel1)
        Me.Panel6.Controls.Add(Me.LblGeral)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1178, 112)
        Me.Panel6.TabIndex = 160
        '
        'LblConfig5
        '
        Me.LblConfig5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblConfig5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblConfig5.Location = New System.Drawing.Point(631, 20)
        Me.LblConfig5.Name = "LblConfig5"
        Me.LblConfig5.Size = New System.Drawing.Size(88, 20)
        Me.LblConfig5.TabIndex = 172
        Me.LblConfig5.Text = "Base de Dados"
        Me.LblConfig5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblConfig4
        '
        Me.LblConfig4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblConfig4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblConfig4.Location = New System.Drawing.Point(503, 20)
        Me.LblConfig4.Name = "LblConfig4"
        Me.LblConfig4.Size = New System.Drawing.Size(120, 20)
        Me.LblConfig4.TabIndex = 171
        Me.LblConfig4.Text = "Backup e Restauro"
        Me.LblConfig4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblConfig3
        '
        Me.LblConfig3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblConfig3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblConfig3.Location = New System.Drawing.Point(403, 20)
        Me.LblConfig3.Name = "LblConfig3"
        Me.LblConfig3.Size = New System.Drawing.Size(88, 20)
        Me.LblConfig3.TabIndex = 170
        Me.LblConfig3.Text = "Tarefas"
        Me.LblConfig3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblConfig2
        '
        Me.LblConfig2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblConfig2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblConfig2.Location = New System.Drawing.Point(303, 20)
        Me.LblConfig2.Name = "LblConfig2"
        Me.LblConfig2.Size = New System.Drawing.Size(88, 20)
        Me.LblConfig2.TabIndex = 169
        Me.LblConfig2.Text = "Favoritos"
        Me.LblConfig2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.Controls.Add(Me.Panel8)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel7.Location = New System.Drawing.Point(0, 46)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1156, 20)
        Me.Panel7.TabIndex = 168
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel8.Location = New System.Drawing.Point(1134, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(22, 20)
        Me.Panel8.TabIndex = 162
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.Location = New System.Drawing.Point(1156, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(22, 66)
        Me.Panel5.TabIndex = 167
        '
        'PnlBarraBotoes
        '
        Me.PnlBarraBotoes.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.PnlBarraBotoes.Location = New System.Drawing.Point(3, 40)
        Me.PnlBarraBotoes.Name = "PnlBarraBotoes"
        Me.PnlBarraBotoes.Size = New System.Drawing.Size(88, 4)
        Me.PnlBarraBotoes.TabIndex = 166
        '
        'LblConfig1
        '
        Me.LblConfig1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblConfig1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblConfig1.Location = New System.Drawing.Point(203, 20)
        Me.LblConfig1.Name = "LblConfig1"
        Me.LblConfig1.Size = New System.Drawing.Size(88, 20)
        Me.LblConfig1.TabIndex = 165
        Me.LblConfig1.Text = "Preços"
        Me.LblConfig1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblConfig0
        '
        Me.LblConfig0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblConfig0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblConfig0.Location = New System.Drawing.Point(103, 20)
        Me.LblConfig0.Name = "LblConfig0"
        Me.LblConfig0.Size = New System.Drawing.Size(88, 20)
        Me.LblConfig0.TabIndex = 164
        Me.LblConfig0.Text = "Utilizadores"
        Me.LblConfig0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 66)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1178, 46)
        Me.Panel1.TabIndex = 162
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(1156, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(22, 46)
        Me.Panel4.TabIndex = 162
        '
        'LblGeral
        '
        Me.LblGeral.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblGeral.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblGeral.Location = New System.Drawing.Point(3, 20)
        Me.LblGeral.Name = "LblGeral"
        Me.LblGeral.Size = New System.Drawing.Size(88, 20)
        Me.LblGeral.TabIndex = 0
        Me.LblGeral.Text = "Perfis"
        Me.LblGeral.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlEsquerdo
        '
        Me.PnlEsquerdo.Controls.Add(Me.Panel2)
        Me.PnlEsquerdo.Controls.Add(Me.Panel6)
        Me.PnlEsquerdo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlEsquerdo.Location = New System.Drawing.Point(22, 41)
        Me.PnlEsquerdo.Name = "PnlEsquerdo"
        Me.PnlEsquerdo.Size = New System.Drawing.Size(1178, 501)
        Me.PnlEsquerdo.TabIndex = 160
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(1156, 112)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(22, 389)
        Me.Panel2.TabIndex = 163
        '
        'FrmConfiguracoesV2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1200, 600)
        Me.Controls.Add(Me.PnlEsquerdo)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.PnlSuperiorBlack)
        Me.Controls.Add(Me.PnlSuperior)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmConfiguracoesV2"
        Me.Text = "FrmConfiguracoesV2"
        Me.PnlSuperior.ResumeLayout(False)
        Me.PnlSuperiorBlack.ResumeLayout(False)
        CType(Me.PBCancel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBVoltar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.PnlEsquerdo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Private WithEvents PnlSuperior As Panel
    Friend WithEvents LblNome As Label
    Private WithEvents PnlSuperiorBlack As Panel
    Friend WithEvents LblCancelar As Label
    Friend WithEvents PBCancel As PictureBox
    Friend WithEvents PBVoltar As PictureBox
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel6 As Panel
    Friend WithEvents LblGeral As Label
    Friend WithEvents PnlEsquerdo As Panel
    Friend WithEvents LblConfig0 As Label
    Friend WithEvents PnlBarraBotoes As Panel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Panel8 As Panel
    Friend WithEvents LblConfig5 As Label
    Friend WithEvents LblConfig4 As Label
    Friend WithEvents LblConfig3 As Label
    Friend WithEvents LblConfig2 As Label
    Public WithEvents LblConfig1 As Label
End Class
