''' <summary>
''' The document types screen that the old main window embeds in its PnlGlobal
''' (FrmPrincipal.Menu.vb BtnTiposDocumentos_Click). Nothing else of it is called for, so it is a
''' plain form like the V2 list forms' frame, with no controls of its own.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmTiposDocumentos
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'FrmTiposDocumentos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1200, 600)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmTiposDocumentos"
        Me.Text = "FrmTiposDocumentos"
        Me.ResumeLayout(False)

    End Sub

End Class
