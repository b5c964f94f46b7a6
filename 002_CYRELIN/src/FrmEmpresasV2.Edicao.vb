Imports System.Data.SqlClient
Partial Public Class FrmEmpresasV2
    Inherits System.Windows.Forms.Form

    Private Sub PnlSuperior_MouseHover(sender As Object, e As EventArgs) Handles PnlSuperior.MouseHover
        ' FrmPrincipalV2 here is the default form instance. Removing a panel that is not in
        ' PnlGlobal.Controls does nothing, so this can run on every hover without checking first.
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlVisualizacaoV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub Panel6_MouseHover(sender As Object, e As EventArgs) Handles Panel6.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlVisualizacaoV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub Panel4_MouseEnter(sender As Object, e As EventArgs) Handles Panel4.MouseEnter
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlVisualizacaoV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub Panel8_MouseHover(sender As Object, e As EventArgs) Handles Panel8.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlVisualizacaoV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub PnlSuperiorFamilia_MouseHover(sender As Object, e As EventArgs) Handles PnlSuperiorFamilia.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlVisualizacaoV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub Panel7_MouseHover(sender As Object, e As EventArgs) Handles Panel7.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlVisualizacaoV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub PnlPrincipal_MouseHover(sender As Object, e As EventArgs) Handles pnlPrincipal.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlVisualizacaoV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    ''' <summary>
    ''' CellMouseMove fires on every pointer move over a cell, so these six removals repeat many
    ''' times while the mouse is over the grid.
    ''' </summary>
    Private Sub DGVEmpresas_CellMouseMove(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DGVEmpresas.CellMouseMove
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlVisualizacaoV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        ' Forwards to the label's handler with Nothing as the event args, so LblCancelar_Click
        ' must not read e.
        LblCancelar_Click(LblCancelar, Nothing)
    End Sub

    Private Sub PBCancelar_Click(sender As Object, e As EventArgs) Handles PBCancelar.Click
        LblCancelar_Click(LblCancelar, Nothing)
    End Sub

    Private Sub PictureBox4_MouseHover(sender As Object, e As EventArgs) Handles PictureBox4.MouseHover
        ' Uses the label's hover and leave handlers so the picture and the label react the same
        ' way.
        LblCancelar_MouseHover(LblCancelar, Nothing)
    End Sub

    Private Sub PictureBox4_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox4.MouseLeave
        LblCancelar_MouseLeave(LblCancelar, Nothing)
    End Sub

    Private Sub PBGravarBranco_Click(sender As Object, e As EventArgs) Handles PBGravarBranco.Click
        LblNovo_Click(LblNovo, Nothing)
    End Sub

    Private Sub DGVEmpresas_MouseHover(sender As Object, e As EventArgs) Handles DGVEmpresas.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlVisualizacaoV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    ''' <summary>
    ''' Switches the screen into edit mode. It has no declared return type, so it returns Object,
    ''' and it is always Nothing.
    ''' </summary>
    Private Function EditAllIn()

        ' The title is built from two translation lookups joined by a space. For example, "Edit"
        ' and "Company" give "Edit Company".
        LblEmpresasEsq.Text = ClsIdioma.Traducoes("Editar") + " " + ClsIdioma.Traducoes("Empresa")

        'Topo esquerdo
        ClsCores.CorFundo_Vermelho(LblEmpresasEsq)

        'Topo direito
        ClsCores.CorFundo_Vermelho(PnlSuperiorFamilia)
        RSGravar.Visible = True
        PBGrava.Visible = True
        LblGravar.Visible = True

        ClsCores.CorFundo_Branco(TxtCodigo)
        ClsCores.CorFundo_Branco(TxtDescricao)
        ClsCores.CorFundo_Branco(CmbArtigos)
        ClsCores.CorFundo_Branco(CmbFamilias)

        ' Swaps each field border for its "2" counterpart. Every shape hidden here has a matching
        ' one shown below, so the four pairs must be changed together.
        Me.RSCodigo.Visible = False
        Me.RSDescricao.Visible = False
        Me.RSCMBArtigos.Visible = False
        Me.RSCMBFamilias.Visible = False
        Me.RSCodigo2.Visible = True
        Me.RSDescricao2.Visible = True
        Me.RSCMBArtigos2.Visible = True
        Me.RSCMBFamilias2.Visible = True

        ' The cancel shape, picture and label are hidden together so none of them is left visible
        ' on its own.
        Me.RSCancelar.Visible = False
        Me.PBCancela.Visible = False
        Me.LblCancela.Visible = False

        Me.PictureBox1.Visible = False

        ClsCores.CorTextos_Branco(LblCancela)
        ' Focus moves to the grid once the edit layout is in place.
        DGVEmpresas.Focus()


        Return Nothing
    End Function

    Private Sub LblCancela_Click(sender As Object, e As EventArgs) Handles LblCancela.Click
        ' The flag must be set before the call, because DGVEmpresas_CellEnter is entered with it
        ' already True. Nothing is passed as the event args, so that handler must not read e.
        BCancelar = True
        DGVEmpresas_CellEnter(DGVEmpresas, Nothing)
    End Sub

    Private Sub PBCancela_Click(sender As Object, e As EventArgs) Handles PBCancela.Click
        BCancelar = True
        DGVEmpresas_CellEnter(DGVEmpresas, Nothing)
    End Sub

    Private Sub RSCancelar_Click(sender As Object, e As EventArgs) Handles RSCancelar.Click
        BCancelar = True
        DGVEmpresas_CellEnter(DGVEmpresas, Nothing)
    End Sub

    ''' <summary>
    ''' Loads the grid's current company into the edit fields and highlights its card; Get_Select_Empr
    ''' ends in the edit look. The cancel buttons call it with e = Nothing, so the row comes from
    ''' CurrentRow, never from e.
    ''' </summary>
    Private Sub DGVEmpresas_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGVEmpresas.CellEnter
        If DGVEmpresas.RowCount > 0 And DGVEmpresas.CurrentRow IsNot Nothing Then

            ' Unsaved edits are dropped only when the user agrees.
            If BCancelar = True Then
                If MsgBox(ClsIdioma.Traducoes("Pretende descartar as alterações realizadas") + "?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, ClsIdioma.Traducoes("INFORMAÇÃO")) = MsgBoxResult.No Then Exit Sub
                BCancelar = False
            End If

            PBGravarVermelho.Visible = False
            PBGravarBranco.Visible = True
            ClsCores.CorTextos_Preto(LblNovo)
            ClsCores.CorFundo_Branco(LblNovo)
            PBDelete.Enabled = True

            Click_Empresas(DGVEmpresas, "", DGVEmpresas.CurrentRow.Cells("CodEmpresa").Value & "")
            Get_Select_Empr()
        Else
            ' With no rows Click_Empresas only empties the fields.
            Click_Empresas(DGVEmpresas, "", "")
        End If
    End Sub

    ''' <summary>
    ''' Empties the fields for a new company, in the red "Nova Empresa" look with Save shown. The
    ''' code box is disabled: it gets the next code. PBGravarBranco calls it with e = Nothing.
    ''' </summary>
    Private Sub LblNovo_Click(sender As Object, e As EventArgs) Handles LblNovo.Click
        ' The fields are emptied first: a box the user had changed raises ModifiedChanged here, and
        ' the look set below must come after the edit look that brings. The code is the highest plus
        ' one (MAX + 1, as the other screens' NOVO): the grid lists every company in code order.
        TxtCodigo.Text = If(DGVEmpresas.RowCount > 0, Val(DGVEmpresas.Rows(DGVEmpresas.RowCount - 1).Cells("CodEmpresa").Value & ""), 0) + 1
        TxtDescricao.Text = ""
        TxtCDecimais.Text = ClsIdioma.NumberDecimalSeparator
        CmbArtigos.SelectedIndex = -1
        CmbFamilias.SelectedIndex = -1
        ChkAtual.Checked = False

        LblEmpresasEsq.Text = ClsIdioma.Traducoes("Nova Empresa")
        ClsCores.CorFundo_VermelhoEditar(LblEmpresasEsq)
        ClsCores.CorFundo_VermelhoEditar(PnlSuperiorFamilia)

        PBGravarBranco.Visible = False
        PBGravarVermelho.Visible = True
        ClsCores.CorTextos_Branco(LblNovo)
        LblNovo.BackColor = Color.FromArgb(213, 37, 36)

        RSGravar.Visible = True
        PBGrava.Visible = True
        LblGravar.Visible = True

        RSCodigo.Visible = False
        RSDescricao.Visible = False
        RSCMBArtigos.Visible = False
        RSCMBFamilias.Visible = False
        RSCodigo2.Visible = True
        RSDescricao2.Visible = True
        RSCMBArtigos2.Visible = True
        RSCMBFamilias2.Visible = True

        ClsCores.CorFundo_Branco(TxtCodigo)
        ClsCores.CorFundo_Branco(TxtDescricao)
        ClsCores.CorFundo_Branco(CmbArtigos)
        ClsCores.CorFundo_Branco(CmbFamilias)
        CmbArtigos.Enabled = True
        CmbFamilias.Enabled = True

        ' Delete stays off and no row looks chosen while the new company is unsaved.
        PBDelete.Enabled = False
        DGVEmpresas.ClearSelection()
        BCancelar = False

        TxtCodigo.Select()
    End Sub

    Private Sub DGVEmpresas_KeyDown(sender As Object, e As KeyEventArgs) Handles DGVEmpresas.KeyDown
        ' Or evaluates both tests, which has no side effects here. Marking the key as handled
        ' makes the grid skip its own processing of Tab and Delete in its KeyDown handling.
        If e.KeyCode = Keys.Tab Or e.KeyCode = Keys.Delete Then
            e.Handled = True
        End If
    End Sub

End Class
