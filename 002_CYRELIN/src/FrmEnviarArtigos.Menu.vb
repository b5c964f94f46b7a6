Partial Public Class FrmEnviarArtigos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ControlCollection.Remove does nothing for a control that is not in the collection, so this
    ''' can run on every hover. Keep these five panels the same in every hover handler below.
    ''' </summary>
    Private Sub Panel4_MouseHover(sender As System.Object, e As System.EventArgs) Handles Panel4.MouseHover
        'resumo
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub PnlFamilias_MouseHover(sender As System.Object, e As System.EventArgs) Handles PnlFamilias.MouseHover
        'resumo
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub PnlSuperiorBlack_MouseHover(sender As System.Object, e As System.EventArgs) Handles PnlSuperiorBlack.MouseHover
        'resumo
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub Panel1_MouseHover(sender As System.Object, e As System.EventArgs) Handles Panel1.MouseHover
        'resumo
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub Panel6_MouseHover(sender As System.Object, e As System.EventArgs) Handles Panel6.MouseHover
        'resumo
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub Panel11_MouseHover(sender As System.Object, e As System.EventArgs) Handles Panel11.MouseHover
        'resumo
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub PnlArtigos_MouseHover(sender As System.Object, e As System.EventArgs) Handles PnlArtigos.MouseHover
        'resumo
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub Panel5_MouseHover(sender As System.Object, e As System.EventArgs) Handles Panel5.MouseHover
        'resumo
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub FrmEnviarArtigos_MouseHover(sender As System.Object, e As System.EventArgs) Handles MyBase.MouseHover
        'resumo
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    ''' <summary>
    ''' CellMouseMove fires on every move over a cell, not once like MouseHover. The removals must
    ''' stay cheap.
    ''' </summary>
    Private Sub DGVFamilias_CellMouseMove(sender As System.Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DGVFamilias.CellMouseMove
        'resumo
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub Panel7_MouseHover(sender As System.Object, e As System.EventArgs) Handles Panel7.MouseHover
        'resumo
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub Panel15_MouseHover(sender As System.Object, e As System.EventArgs) Handles Panel15.MouseHover
        'resumo
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub DGVArtigos_CellMouseMove(sender As System.Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DGVArtigos.CellMouseMove
        'resumo
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    ''' <summary>
    ''' The image forwards to the label handler with e = Nothing, so the label handlers must not
    ''' read e.
    ''' </summary>
    Private Sub PictureBox4_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox4.Click
        LblVoltar_Click(LblVoltar, Nothing)
    End Sub

    Private Sub PBCancelar_Click(sender As System.Object, e As System.EventArgs) Handles PBCancelar.Click
        LblVoltar_Click(LblVoltar, Nothing)
    End Sub

    ''' <summary>
    ''' Image and label send the same way. Change LblProximo_Click, not these wrappers.
    ''' </summary>
    Private Sub PictureBox9_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox9.Click
        LblProximo_Click(LblProximo, Nothing)
    End Sub

    Private Sub PBEnviar_Click(sender As System.Object, e As System.EventArgs) Handles PBEnviar.Click
        LblProximo_Click(LblProximo, Nothing)
    End Sub

    Private Sub PictureBox9_MouseHover(sender As System.Object, e As System.EventArgs) Handles PictureBox9.MouseHover
        LblProximo_MouseHover(LblProximo, Nothing)
    End Sub

    ''' <summary>
    ''' One handler serves both send images. PBEnviar has no hover handler here, so only PictureBox9
    ''' lights the label on hover.
    ''' </summary>
    Private Sub PBEnviar_MouseLeave(sender As System.Object, e As System.EventArgs) Handles PBEnviar.MouseLeave, PictureBox9.MouseLeave
        LblProximo_MouseLeave(LblProximo, Nothing)
    End Sub

    ''' <summary>
    ''' Selects row Linha of DGVArtigos. Int floors the value first, so 2.9 selects row 2.
    ''' </summary>
    Private Function SelecaoLinha(ByVal Linha)

        Dim LinhaN As Integer = Int(Linha)
        DGVArtigos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        ' The handler is set only after SelectionMode, so only the CurrentCell assignment falls
        ' through to Voltar1. An error from Int is not caught here.
        On Error GoTo Voltar1
        DGVArtigos.CurrentCell = DGVArtigos.Item(0, LinhaN)
        Exit Function

' If row Linha does not exist, the row before it is selected instead. With 5 rows (0 to 4) and
' Linha = 5, row 4 is selected. This retry uses the floored LinhaN. An error here goes
' to the caller, because the handler is already active.
Voltar1:
        LinhaN = LinhaN - 1
        DGVArtigos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVArtigos.CurrentCell = DGVArtigos.Item(0, LinhaN)
        Exit Function


    End Function

    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseHover
        Call LblVoltar_MouseHover(LblVoltar, Nothing)
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseLeave
        Call LblVoltar_MouseLeave(LblVoltar, Nothing)
    End Sub

    ''' <summary>
    ''' Checked shows all articles. Unchecked shows only edited ones.
    ''' </summary>
    Private Sub ChkTodas_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkTodas.CheckedChanged
        If ChkTodas.Checked = True Then
            LblTodos_Click(LblTodos, Nothing)
        Else
            LblEditados_Click(LblEditados, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Setting Checked to False raises CheckedChanged only when it was True, so the explicit call
    ''' still reloads the edited list when it was already False. When it was True, the list loads
    ''' twice.
    ''' </summary>
    Private Sub PBChkVerF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBChkVerF.Click
        ChkTodas.Checked = False
        ChkTodas_CheckedChanged(ChkTodas, Nothing)
    End Sub

    Private Sub DGVArtigos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DGVArtigos.KeyDown
        ' Handled stops the grid from acting on these keys, so Tab does not move between cells and
        ' Delete does not remove rows.
        If e.KeyCode = Keys.Tab Or e.KeyCode = Keys.Delete Then
            e.Handled = True
        End If

    End Sub


    ''' <summary>
    ''' Same key rule as DGVArtigos.
    ''' </summary>
    Private Sub DGVFamilias_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DGVFamilias.KeyDown
        If e.KeyCode = Keys.Tab Or e.KeyCode = Keys.Delete Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' This loads the edited list without changing ChkTodas, so the checkbox can disagree with what
    ''' the grid shows.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        LblEditados_Click(LblEditados, Nothing)

    End Sub

End Class
