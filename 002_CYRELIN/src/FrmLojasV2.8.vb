Partial Public Class FrmLojasV2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The three hover handlers repeat the same six removals, so a menu panel added to the main
    ''' window must be listed in all three. Remove does nothing for a panel that is not shown, so
    ''' every panel can be removed whichever one is open. Removing a panel does not dispose it, so
    ''' it can be added back.
    ''' </summary>
    Private Sub pnlPrincipal_MouseHover(sender As Object, e As EventArgs) Handles pnlPrincipal.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)
    End Sub
    Private Sub PnlEmpresas_MouseHover(sender As Object, e As EventArgs) Handles PnlEmpresas.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)
    End Sub
    Private Sub DGVLojas_MouseHover(sender As Object, e As EventArgs) Handles DGVLojas.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)
    End Sub
    ''' <summary>
    ''' Puts the shop record into edit mode. It sets a red header and shows the save control, hides
    ''' the cancel controls, gives all nine text boxes a white background and swaps the field
    ''' outlines.
    ''' </summary>
    Private Function EditAllIn()
        LblLojasEsq.Text = ClsIdioma.Traducoes("Editar")
        ClsCores.CorFundo_Vermelho(LblLojasEsq)
        ClsCores.CorFundo_Vermelho(PnlSuperiorFamilia)

        RSGravar.Visible = True
        PBGrava.Visible = True
        LblGravar.Visible = True

        ClsCores.CorFundo_Branco(TxtCodigo)
        ClsCores.CorFundo_Branco(TxtNomeLoja)
        ClsCores.CorFundo_Branco(TxtAno)
        ClsCores.CorFundo_Branco(TxtLocalizacao)
        ClsCores.CorFundo_Branco(TxtArmazem)
        ClsCores.CorFundo_Branco(TxtIp)
        ClsCores.CorFundo_Branco(TxtResponsavel)
        ClsCores.CorFundo_Branco(TxtTelefone)
        ClsCores.CorFundo_Branco(TxtEmail)

        ' Each field has two outline shapes and only one of them is visible at a time. Edit mode
        ' hides the first set and shows the second, so a new field needs both of its shapes
        ' switched here.
        RSCodigo1.Visible = False
        RSNomeLoja1.Visible = False
        RSLocalizacao1.Visible = False
        RSArmazem1.Visible = False
        RSIP1.Visible = False
        RSResponsavel1.Visible = False
        RSTelefone1.Visible = False
        RSEmail1.Visible = False

        RSCodigo2.Visible = True
        RSNomeLoja2.Visible = True
        RSLocalizacao2.Visible = True
        RSArmazem2.Visible = True
        RSIP2.Visible = True
        RSResponsavel2.Visible = True
        RSTelefone2.Visible = True
        RSEmail2.Visible = True

        BtnInfo.BackColor = Color.White
        RSCancelar.Visible = False
        PBCancela.Visible = False
        LblCancela.Visible = False
        PictureBox1.Visible = False
        ClsCores.CorTextos_Branco(LblCancela)

        DGVLojas.Focus()

    End Function

    ''' <summary>
    ''' The shape, label and picture together form one cancel button. Their three click handlers
    ''' must stay identical.
    ''' </summary>
    Private Sub RSCancelar_Click(sender As Object, e As EventArgs) Handles RSCancelar.Click
        BCancelar = True
        ' The handler receives Nothing as its event args here, so anything it reads from e must
        ' cope with Nothing.
        DGVLojas_CellEnter(DGVLojas, Nothing)

    End Sub

    Private Sub LblCancela_Click(sender As Object, e As EventArgs) Handles LblCancela.Click
        BCancelar = True
        DGVLojas_CellEnter(DGVLojas, Nothing)

    End Sub

    Private Sub PBCancela_Click(sender As Object, e As EventArgs) Handles PBCancela.Click
        BCancelar = True
        DGVLojas_CellEnter(DGVLojas, Nothing)

    End Sub

    Private Sub DGVLojas_KeyDown(sender As Object, e As KeyEventArgs) Handles DGVLojas.KeyDown
        ' Marking these keys handled stops the grid's own Tab and Delete handling from running.
        If e.KeyCode = Keys.Tab Or e.KeyCode = Keys.Delete Then
            e.Handled = True
        End If
    End Sub

End Class
