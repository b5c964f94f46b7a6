<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSplash
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSplash))
        Me.PBBMGest = New System.Windows.Forms.PictureBox()
        Me.PB_Barra = New System.Windows.Forms.PictureBox()
        Me.LblAguarde = New System.Windows.Forms.Label()
        Me.LblVersao = New System.Windows.Forms.Label()
        Me.TimerBarra = New System.Windows.Forms.Timer(Me.components)
        Me.TimerAguarde = New System.Windows.Forms.Timer(Me.components)
        Me.PBCarrinho = New System.Windows.Forms.PictureBox()
        Me.TimerCarrinho = New System.Windows.Forms.Timer(Me.components)
        Me.PBQORE = New System.Windows.Forms.PictureBox()
        CType(Me.PBBMGest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Barra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBCarrinho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBQORE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PBBMGest
        '
        Me.PBBMGest.Location = New System.Drawing.Point(-1, -6)
        Me.PBBMGest.Name = "PBBMGest"
        Me.PBBMGest.Size = New System.Drawing.Size(518, 175)
        Me.PBBMGest.TabIndex = 5
        Me.PBBMGest.TabStop = False
        Me.PBBMGest.Visible = False
        '
        'PB_Barra
        '
        Me.PB_Barra.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.PB_Barra.Location = New System.Drawing.Point(14, 582)
        Me.PB_Barra.Name = "PB_Barra"
        Me.PB_Barra.Size = New System.Drawing.Size(7, 6)
        Me.PB_Barra.TabIndex = 9
        Me.PB_Barra.TabStop = False
        Me.PB_Barra.Visible = False
        '
        'LblAguarde
        '
        Me.LblAguarde.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAguarde.ForeColor = System.Drawing.Color.Black
        Me.LblAguarde.Location = New System.Drawing.Point(433, 153)
        Me.LblAguarde.Name = "LblAguarde"
        Me.LblAguarde.Size = New System.Drawing.Size(84, 15)
        Me.LblAguarde.TabIndex = 8
        Me.LblAguarde.Text = "Aguarde . . ."
        Me.LblAguarde.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblVersao
        '
        Me.LblVersao.Font = New System.Drawing.Font("Times New Roman", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVersao.ForeColor = System.Drawing.Color.Black
        Me.LblVersao.Location = New System.Drawing.Point(185, 122)
        Me.LblVersao.Name = "LblVersao"
        Me.LblVersao.Size = New System.Drawing.Size(280, 17)
        Me.LblVersao.TabIndex = 10
        Me.LblVersao.Text = "Versão"
        Me.LblVersao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TimerBarra
        '
        Me.TimerBarra.Enabled = True
        Me.TimerBarra.Interval = 1
        '
        'TimerAguarde
        '
        Me.TimerAguarde.Enabled = True
        Me.TimerAguarde.Interval = 450
        '
        'PBCarrinho
        '
        Me.PBCarrinho.Image = CType(resources.GetObject("PBCarrinho.Image"), System.Drawing.Image)
        Me.PBCarrinho.Location = New System.Drawing.Point(-31, 169)
        Me.PBCarrinho.Name = "PBCarrinho"
        Me.PBCarrinho.Size = New System.Drawing.Size(39, 33)
        Me.PBCarrinho.TabIndex = 11
        Me.PBCarrinho.TabStop = False
        Me.PBCarrinho.Visible = False
        '
        'TimerCarrinho
        '
        Me.TimerCarrinho.Enabled = True
        Me.TimerCarrinho.Interval = 1
        '
        'PBQORE
        '
        Me.PBQORE.InitialImage = Global.CYRELIN.My.Resources.Resources.CYRELIN_splash_screen_load
        Me.PBQORE.Location = New System.Drawing.Point(272, 67)
        Me.PBQORE.Name = "PBQORE"
        Me.PBQORE.Size = New System.Drawing.Size(670, 462)
        Me.PBQORE.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBQORE.TabIndex = 12
        Me.PBQORE.TabStop = False
        '
        'FrmSplash
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1200, 600)
        Me.Controls.Add(Me.PBQORE)
        Me.Controls.Add(Me.PBCarrinho)
        Me.Controls.Add(Me.PB_Barra)
        Me.Controls.Add(Me.LblVersao)
        Me.Controls.Add(Me.LblAguarde)
        Me.Controls.Add(Me.PBBMGest)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmSplash"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CYRELIN"
        CType(Me.PBBMGest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Barra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBCarrinho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBQORE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PBBMGest As PictureBox
    Friend WithEvents PB_Barra As PictureBox
    Friend WithEvents LblAguarde As Label
    Friend WithEvents LblVersao As Label
    Friend WithEvents TimerBarra As Timer
    Friend WithEvents TimerAguarde As Timer
    Friend WithEvents PBCarrinho As PictureBox
    Friend WithEvents TimerCarrinho As Timer
    Friend WithEvents PBQORE As PictureBox
End Class
