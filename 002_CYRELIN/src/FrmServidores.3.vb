Partial Public Class FrmServidores
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Removing a panel not in PnlGlobal has no effect, so hovering is harmless when no submenu is
    ''' open.
    ''' </summary>
    Private Sub Panel11_MouseHover(sender As Object, e As EventArgs)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    ''' <summary>
    ''' These five removals repeat in each hover handler; keep the lists in step.
    ''' </summary>
    Private Sub Panel9_MouseHover(sender As Object, e As EventArgs)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub LblDaLoja_MouseHover(sender As Object, e As EventArgs)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    ''' <summary>
    ''' KeyPress fires before the key reaches the box, so TxtNome.Text still holds the name as it
    ''' stood before this keystroke.
    ''' </summary>
    Private Sub TxtNome_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' Only a blank NomeAnte is replaced, so the first captured name stays through later
        ' keystrokes.
        If NomeAnte.Trim = "" Then
            NomeAnte = TxtNome.Text
        End If
    End Sub
End Class
