Partial Public Class FrmConfPerfis
    Inherits System.Windows.Forms.Form

    Private Sub PBChkAlterarArtigos_Click(sender As Object, e As EventArgs) Handles PBChkAlterarArtigos.Click
        ChkAlterarArtigos.Checked = False
        ' The handler is also called directly because setting Checked to a value it already
        ' has raises no CheckedChanged. This way the tick image and "select all" are cleared
        ' even when the box was already unticked.
        ChkAlterarArtigos_CheckedChanged(ChkAlterarArtigos, Nothing)
    End Sub
    Private Sub ChkAlterarPrecos_CheckedChanged(sender As Object, e As EventArgs) Handles ChkAlterarPrecos.CheckedChanged
        ' Ticking a permission only shows its own tick image. ChkTodas is never ticked from
        ' here, even when every permission ends up ticked.
        If ChkAlterarPrecos.Checked = True Then
            PBChkAlterarPrecos.Visible = True
        Else
            PBChkAlterarPrecos.Visible = False
            ' Unticking any single permission also hides the "select all" tick and unticks
            ' ChkTodas. Every permission handler below repeats these same three steps, so they
            ' must be changed together.
            PBChkSelectAll.Visible = False
            RemoveAll = True
            ' RemoveAll is set before ChkTodas is unticked, so it already holds True when any
            ' ChkTodas change handling runs.
            ChkTodas.Checked = False
        End If
    End Sub
    Private Sub PBChkAlterarPrecos_Click(sender As Object, e As EventArgs) Handles PBChkAlterarPrecos.Click
        ChkAlterarPrecos.Checked = False
        ChkAlterarPrecos_CheckedChanged(ChkAlterarPrecos, Nothing)
    End Sub

    Private Sub ChkCriarEditarUsers_CheckedChanged(sender As Object, e As EventArgs) Handles ChkCriarEditarUsers.CheckedChanged
        If ChkCriarEditarUsers.Checked = True Then
            PBChkCriarEditarUsers.Visible = True
        Else
            PBChkCriarEditarUsers.Visible = False
            PBChkSelectAll.Visible = False
            RemoveAll = True
            ChkTodas.Checked = False
        End If
    End Sub
    Private Sub PBChkCriarEditarUsers_Click(sender As Object, e As EventArgs) Handles PBChkCriarEditarUsers.Click
        ChkCriarEditarUsers.Checked = False
        ChkCriarEditarUsers_CheckedChanged(ChkCriarEditarUsers, Nothing)
    End Sub
    Private Sub ChkCriarEditarPerfis_CheckedChanged(sender As Object, e As EventArgs) Handles ChkCriarEditarPerfis.CheckedChanged
        If ChkCriarEditarPerfis.Checked = True Then
            PBChkCriarEditarPerfis.Visible = True
        Else
            PBChkCriarEditarPerfis.Visible = False
            PBChkSelectAll.Visible = False
            RemoveAll = True
            ChkTodas.Checked = False
        End If
    End Sub
    Private Sub PBChkCriarEditarPerfis_Click(sender As Object, e As EventArgs) Handles PBChkCriarEditarPerfis.Click
        ChkCriarEditarPerfis.Checked = False
        ChkCriarEditarPerfis_CheckedChanged(ChkCriarEditarPerfis, Nothing)
    End Sub
    Private Sub PBChkSelectAll_Click(sender As Object, e As EventArgs) Handles PBChkSelectAll.Click
        ' The direct call runs the ChkTodas handling even when ChkTodas was already unticked
        ' and so raises no CheckedChanged.
        ChkTodas.Checked = False
        ChkTodas_CheckedChanged(ChkTodas, Nothing)
    End Sub
    Private Sub ChkEnviarDados_CheckedChanged(sender As Object, e As EventArgs) Handles ChkEnviarDados.CheckedChanged
        If ChkEnviarDados.Checked = True Then
            PBChkEnviarDados.Visible = True
        Else
            PBChkEnviarDados.Visible = False
            PBChkSelectAll.Visible = False
            RemoveAll = True
            ChkTodas.Checked = False
        End If
    End Sub
    Private Sub PBChkEnviarDados_Click(sender As Object, e As EventArgs) Handles PBChkEnviarDados.Click
        ChkEnviarDados.Checked = False
        ChkEnviarDados_CheckedChanged(ChkEnviarDados, Nothing)
    End Sub
    Private Sub ChkReceberDados_CheckedChanged(sender As Object, e As EventArgs) Handles ChkReceberDados.CheckedChanged
        If ChkReceberDados.Checked = True Then
            PBChkReceberDados.Visible = True
        Else
            PBChkReceberDados.Visible = False
            PBChkSelectAll.Visible = False
            RemoveAll = True
            ChkTodas.Checked = False
        End If
    End Sub
    Private Sub PBChkReceberDados_Click(sender As Object, e As EventArgs) Handles PBChkReceberDados.Click
        ChkReceberDados.Checked = False
        ChkReceberDados_CheckedChanged(ChkReceberDados, Nothing)
    End Sub
    Private Sub ChkImportarDocs_CheckedChanged(sender As Object, e As EventArgs) Handles ChkImportarDocs.CheckedChanged
        If ChkImportarDocs.Checked = True Then
            PBChkImportarDocs.Visible = True
        Else
            PBChkImportarDocs.Visible = False
            PBChkSelectAll.Visible = False
            RemoveAll = True
            ChkTodas.Checked = False
        End If
    End Sub
    Private Sub PBChkImportarDocs_Click(sender As Object, e As EventArgs) Handles PBChkImportarDocs.Click
        ChkImportarDocs.Checked = False
        ChkImportarDocs_CheckedChanged(ChkImportarDocs, Nothing)
    End Sub
    Private Sub ChkImportarTabelas_CheckedChanged(sender As Object, e As EventArgs) Handles ChkImportarTabelas.CheckedChanged
        If ChkImportarTabelas.Checked = True Then
            PBChkImportarTabelas.Visible = True
        Else
            PBChkImportarTabelas.Visible = False
            PBChkSelectAll.Visible = False
            RemoveAll = True
            ChkTodas.Checked = False
        End If
    End Sub
    Private Sub PBChkImportarTabelas_Click(sender As Object, e As EventArgs) Handles PBChkImportarTabelas.Click
        ChkImportarTabelas.Checked = False
        ChkImportarTabelas_CheckedChanged(ChkImportarTabelas, Nothing)
    End Sub
    Private Sub ChkAlterarBD_CheckedChanged(sender As Object, e As EventArgs) Handles ChkAlterarBD.CheckedChanged
        If ChkAlterarBD.Checked = True Then
            PBChkAlterarDB.Visible = True
        Else
            PBChkAlterarDB.Visible = False
            PBChkSelectAll.Visible = False
            RemoveAll = True
            ChkTodas.Checked = False
        End If
    End Sub
    Private Sub PBChkAlterarDB_Click(sender As Object, e As EventArgs) Handles PBChkAlterarDB.Click
        ChkAlterarBD.Checked = False
        ChkAlterarBD_CheckedChanged(ChkAlterarBD, Nothing)
    End Sub
    Private Sub ChkVerPrecosCusto_CheckedChanged(sender As Object, e As EventArgs) Handles ChkVerPrecosCusto.CheckedChanged
        If ChkVerPrecosCusto.Checked = True Then
            PBChkVerPrecoCusto.Visible = True
        Else
            PBChkVerPrecoCusto.Visible = False
            PBChkSelectAll.Visible = False
            RemoveAll = True
            ChkTodas.Checked = False
        End If
    End Sub
    Private Sub PBChkVerPrecoCusto_Click(sender As Object, e As EventArgs) Handles PBChkVerPrecoCusto.Click
        ChkVerPrecosCusto.Checked = False
        ChkVerPrecosCusto_CheckedChanged(ChkVerPrecosCusto, Nothing)
    End Sub
    Private Sub PBCancelar_MouseHover(sender As Object, e As EventArgs) Handles PBCancelar.MouseHover
        ' The picture and the label give the same hover result: the red-bordered rectangle
        ' replaces the picture. Both mouse-leave handlers restore the picture, so all four
        ' handlers must stay in step.
        ClsCores.CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub
    Private Sub LblCancelar_MouseHover(sender As Object, e As EventArgs) Handles LblCancelar.MouseHover
        ClsCores.CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub
    ''' <summary>
    ''' Leaving either the label or the picture undoes the hover, whichever one the pointer
    ''' entered through.
    ''' </summary>
    Private Sub LblCancelar_MouseLeave(sender As Object, e As EventArgs) Handles LblCancelar.MouseLeave
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub
    Private Sub PBCancelar_MouseLeave(sender As Object, e As EventArgs) Handles PBCancelar.MouseLeave
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub
    Private Sub LblConfig4_Click(sender As Object, e As EventArgs) Handles LblConfig4.Click
        FrmPrincipal.Close()
        Call CEmpresas()

        ' Names are collected first and removed afterwards, because removing from
        ' PnlGlobal.Controls inside the For Each would change the collection while it is being
        ' enumerated.
        Dim Contr() As String = {""}
        Dim i As Integer = 0
        For Each screen As Object In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve Contr(i)
            Contr(i) = screen.name
            i += 1
        Next
        ' With an empty panel, i stays 0 and Contr keeps its single empty entry, so the
        ' removal loop is skipped.
        If i > 0 Then
            For i = LBound(Contr) To UBound(Contr)
                ' Find searches nested children too. RemoveByKey removes one control per call,
                ' so a name collected twice is removed once for each entry.
                If FrmPrincipalV2.PnlGlobal.Controls.Find(Contr(i), True).Length > 0 Then
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(Contr(i))
                End If
            Next
        End If

        If FormIsOpen(Application.OpenForms, GetType(FrmConfBackupRestore)) = True Then
            ' A Form can only be added to another control's Controls when TopLevel is False.
            ' Dock Fill then sizes it to the whole panel.
            Dim Novo As New FrmConfBackupRestore With {
                .TopLevel = False,
                .AutoSize = True
            }
            Novo.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(Novo)
            Novo.Show()
        Else
            Dim Novo As New FrmConfBackupRestore With {
                .TopLevel = False,
                .AutoSize = True
            }
            Novo.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(Novo)
            Novo.Show()
        End If
    End Sub
    Private Sub LblConfig1_Click(sender As Object, e As EventArgs) Handles LblConfig1.Click
        ' Same sequence as LblConfig4_Click: empty PnlGlobal, then embed the prices screen in
        ' it.
        FrmPrincipal.Close()
        Call CEmpresas()

        Dim Contr() As String = {""}
        Dim i As Integer = 0
        For Each screen As Object In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve Contr(i)
            Contr(i) = screen.name
            i += 1
        Next
        If i > 0 Then
            For i = LBound(Contr) To UBound(Contr)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(Contr(i), True).Length > 0 Then
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(Contr(i))
                End If
            Next
        End If

        If FormIsOpen(Application.OpenForms, GetType(FrmConfigPrecos)) = True Then
            Dim Novo As New FrmConfigPrecos With {
                .TopLevel = False,
                .AutoSize = True
            }
            Novo.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(Novo)
            Novo.Show()
        Else
            Dim Novo As New FrmConfigPrecos With {
                .TopLevel = False,
                .AutoSize = True
            }
            Novo.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(Novo)
            Novo.Show()
        End If
    End Sub
    Private Sub LblConfig0_Click(sender As Object, e As EventArgs) Handles LblConfig0.Click
        ' Same sequence as LblConfig1_Click: empty PnlGlobal, then embed the program users'
        ' screen in it, as FrmConfBackupRestore's and FrmConfigPrecos' Utilizadores entries do.
        FrmPrincipal.Close()
        Call CEmpresas()

        Dim Contr() As String = {""}
        Dim i As Integer = 0
        For Each screen As Object In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve Contr(i)
            Contr(i) = screen.name
            i += 1
        Next
        If i > 0 Then
            For i = LBound(Contr) To UBound(Contr)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(Contr(i), True).Length > 0 Then
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(Contr(i))
                End If
            Next
        End If

        Dim Novo As New FrmUtilizadoresV2 With {
            .TopLevel = False,
            .AutoSize = True
        }
        Novo.Dock = DockStyle.Fill
        FrmPrincipalV2.PnlGlobal.Controls.Add(Novo)
        Novo.Show()
    End Sub
    Private Sub LblCancelar_Click(sender As Object, e As EventArgs) Handles LblCancelar.Click, PBCancel.Click
        ' The label and the back icon go through the same handler as the picture box, as in
        ' FrmConfBackupRestore.
        PBCancelar_Click(PBCancelar, Nothing)
    End Sub
    Private Sub PBCancelar_Click(sender As Object, e As EventArgs) Handles PBCancelar.Click
        ' VOLTAR leaves the settings as FrmConfBackupRestore's does: this screen closes, the org
        ' chart is docked in PnlGlobal and the main menu gets its unselected look, home active.
        Close()
        Dim FrmFilho As New FrmOrganigramaV3 With {.TopLevel = False, .AutoSize = True}
        FrmFilho.Dock = DockStyle.Fill
        FrmPrincipalV2.PnlGlobal.Controls.Add(FrmFilho)
        FrmFilho.Show()
        FrmPrincipalV2.PnlGlobal.Select()

        FrmPrincipalV2.BtnArtigos.BackgroundImage = My.Resources.artigos_menu_color_50x50
        FrmPrincipalV2.BtnFamilias.BackgroundImage = My.Resources.familia_menu_color_50x50
        FrmPrincipalV2.BtnLojas.BackgroundImage = My.Resources.loja_menu_color_50x50
        FrmPrincipalV2.BtnUnidades.BackgroundImage = My.Resources.unidades_menu_color_50x50
        FrmPrincipalV2.BtnTaxas.BackgroundImage = My.Resources.taxa_menu_color_50x50
        FrmPrincipalV2.BtnUtilizadores.BackgroundImage = My.Resources.utilizadores_menu_color_50x50
        For Each Botao As Button In {FrmPrincipalV2.BtnArtigos, FrmPrincipalV2.BtnFamilias, FrmPrincipalV2.BtnLojas, FrmPrincipalV2.BtnUnidades, FrmPrincipalV2.BtnTaxas, FrmPrincipalV2.BtnUtilizadores}
            ClsCores.CorFundo_CinzaMenuLateral(Botao)
            ClsCores.CorTextos_Branco(Botao)
        Next
        FrmPrincipalV2.PBHome.Image = My.Resources.home_white
        ClsCores.CorFundo_Vermelho(FrmPrincipalV2.PBHome)
        FrmPrincipalV2.PBConfig.Image = My.Resources.Config_dark
        ClsCores.CorFundo_Cinza(FrmPrincipalV2.PBConfig)
    End Sub
    Private Sub LblConfig2_Click(sender As Object, e As EventArgs) Handles LblConfig2.Click

    End Sub
    Private Sub LblConfig3_Click(sender As Object, e As EventArgs) Handles LblConfig3.Click

    End Sub
    Private Sub LblConfig5_Click(sender As Object, e As EventArgs) Handles LblConfig5.Click

    End Sub
    Private Sub DGVPerfis_KeyDown(sender As Object, e As KeyEventArgs) Handles DGVPerfis.KeyDown
        ' Only Tab and Delete are marked handled. Every other key is left for the grid.
        If e.KeyCode = Keys.Tab Or e.KeyCode = Keys.Delete Then
            e.Handled = True
        End If
    End Sub
    Private Sub PBGravarBranco_Click(sender As Object, e As EventArgs) Handles PBGravarBranco.Click
        ' LblNovo's click handler is reused with LblNovo as sender and Nothing as e, so that
        ' handler must not read e.
        Call LblNovo_Click(LblNovo, Nothing)
    End Sub

    ''' <summary>
    ''' Ticking ChkTodas ticks every permission. Unticking it clears them all, except when a single
    ''' permission was unticked (RemoveAll), which only takes the "select all" tick away.
    ''' </summary>
    Private Sub ChkTodas_CheckedChanged(sender As Object, e As EventArgs) Handles ChkTodas.CheckedChanged
        If ChkTodas.Checked = True Then
            PBChkSelectAll.Visible = True
            ChkCriarEditarPerfis.Checked = True
            ChkCriarEditarUsers.Checked = True
            ChkAlterarPrecos.Checked = True
            ChkAlterarArtigos.Checked = True
            ChkAlterarTaxas.Checked = True
            ChkAlterarUnidades.Checked = True
            ChkAlterarFamilias.Checked = True
            ChkEnviarDados.Checked = True
            ChkReceberDados.Checked = True
            ChkImportarDocs.Checked = True
            ChkImportarTabelas.Checked = True
            ChkAlterarBD.Checked = True
            ChkVerPrecosCusto.Checked = True
        Else
            PBChkSelectAll.Visible = False
            If RemoveAll = False Then
                ChkCriarEditarPerfis.Checked = False
                ChkCriarEditarUsers.Checked = False
                ChkAlterarPrecos.Checked = False
                ChkAlterarArtigos.Checked = False
                ChkAlterarTaxas.Checked = False
                ChkAlterarUnidades.Checked = False
                ChkAlterarFamilias.Checked = False
                ChkEnviarDados.Checked = False
                ChkReceberDados.Checked = False
                ChkImportarDocs.Checked = False
                ChkImportarTabelas.Checked = False
                ChkAlterarBD.Checked = False
                ChkVerPrecosCusto.Checked = False
            End If
        End If
        RemoveAll = False
    End Sub

    ''' <summary>
    ''' New-profile mode: empty name, active, no permission, save shown. LblGravar_Click inserts the
    ''' profile because its name is not in PERFIS yet. PBGravarBranco_Click calls this with Nothing.
    ''' </summary>
    Private Sub LblNovo_Click(sender As Object, e As EventArgs) Handles LblNovo.Click
        ChkTodas.Checked = False
        ChkTodas_CheckedChanged(ChkTodas, Nothing)
        ChkNotAdmin_Click(ChkNotAdmin, Nothing)
        TxtNome.Text = ""

        ' The boxes above went through ValueChanged, which titles the header "Editar"; set it now.
        LblPerfisEsq.Text = Traducoes("Novo") + " " + Traducoes("Perfil")
        CorFundo_Vermelho(LblPerfisEsq)
        PBGravarBranco.Visible = False
        PBGravarVermelho.Visible = True
        CorTextos_Branco(LblNovo)
        LblNovo.BackColor = Color.FromArgb(213, 37, 36)

        RSGravar.Visible = True
        PBGrava.Visible = True
        LblGravar.Visible = True
        PBAllEmpresas.Visible = True
        CorFundo_Branco(TxtNome)
        RSNome.Visible = False
        RSNome2.Visible = True
        TxtNome.Select()
        TxtNome.Focus()

        DGVPerfis.ClearSelection()
        BCancelar = False
    End Sub
End Class
