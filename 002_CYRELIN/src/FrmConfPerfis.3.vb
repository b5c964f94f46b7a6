Partial Public Class FrmConfPerfis
    Inherits System.Windows.Forms.Form

    Private Sub PBChkAlterarArtigos_Click(sender As Object, e As EventArgs)
        ChkAlterarArtigos.Checked = False
        ' The handler is also called directly because setting Checked to a value it already
        ' has raises no CheckedChanged. This way the tick image and "select all" are cleared
        ' even when the box was already unticked.
        ChkAlterarArtigos_CheckedChanged(ChkAlterarArtigos, Nothing)
    End Sub
    Private Sub ChkAlterarPrecos_CheckedChanged(sender As Object, e As EventArgs)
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
    Private Sub PBChkAlterarPrecos_Click(sender As Object, e As EventArgs)
        ChkAlterarPrecos.Checked = False
        ChkAlterarPrecos_CheckedChanged(ChkAlterarPrecos, Nothing)
    End Sub

    Private Sub ChkCriarEditarUsers_CheckedChanged(sender As Object, e As EventArgs)
        If ChkCriarEditarUsers.Checked = True Then
            PBChkCriarEditarUsers.Visible = True
        Else
            PBChkCriarEditarUsers.Visible = False
            PBChkSelectAll.Visible = False
            RemoveAll = True
            ChkTodas.Checked = False
        End If
    End Sub
    Private Sub PBChkCriarEditarUsers_Click(sender As Object, e As EventArgs)
        ChkCriarEditarUsers.Checked = False
        ChkCriarEditarUsers_CheckedChanged(ChkCriarEditarUsers, Nothing)
    End Sub
    Private Sub ChkCriarEditarPerfis_CheckedChanged(sender As Object, e As EventArgs)
        If ChkCriarEditarPerfis.Checked = True Then
            PBChkCriarEditarPerfis.Visible = True
        Else
            PBChkCriarEditarPerfis.Visible = False
            PBChkSelectAll.Visible = False
            RemoveAll = True
            ChkTodas.Checked = False
        End If
    End Sub
    Private Sub PBChkCriarEditarPerfis_Click(sender As Object, e As EventArgs)
        ChkCriarEditarPerfis.Checked = False
        ChkCriarEditarPerfis_CheckedChanged(ChkCriarEditarPerfis, Nothing)
    End Sub
    Private Sub PBChkSelectAll_Click(sender As Object, e As EventArgs)
        ' The direct call runs the ChkTodas handling even when ChkTodas was already unticked
        ' and so raises no CheckedChanged.
        ChkTodas.Checked = False
        ChkTodas_CheckedChanged(ChkTodas, Nothing)
    End Sub
    Private Sub ChkEnviarDados_CheckedChanged(sender As Object, e As EventArgs)
        If ChkEnviarDados.Checked = True Then
            PBChkEnviarDados.Visible = True
        Else
            PBChkEnviarDados.Visible = False
            PBChkSelectAll.Visible = False
            RemoveAll = True
            ChkTodas.Checked = False
        End If
    End Sub
    Private Sub PBChkEnviarDados_Click(sender As Object, e As EventArgs)
        ChkEnviarDados.Checked = False
        ChkEnviarDados_CheckedChanged(ChkEnviarDados, Nothing)
    End Sub
    Private Sub ChkReceberDados_CheckedChanged(sender As Object, e As EventArgs)
        If ChkReceberDados.Checked = True Then
            PBChkReceberDados.Visible = True
        Else
            PBChkReceberDados.Visible = False
            PBChkSelectAll.Visible = False
            RemoveAll = True
            ChkTodas.Checked = False
        End If
    End Sub
    Private Sub PBChkReceberDados_Click(sender As Object, e As EventArgs)
        ChkReceberDados.Checked = False
        ChkReceberDados_CheckedChanged(ChkReceberDados, Nothing)
    End Sub
    Private Sub ChkImportarDocs_CheckedChanged(sender As Object, e As EventArgs)
        If ChkImportarDocs.Checked = True Then
            PBChkImportarDocs.Visible = True
        Else
            PBChkImportarDocs.Visible = False
            PBChkSelectAll.Visible = False
            RemoveAll = True
            ChkTodas.Checked = False
        End If
    End Sub
    Private Sub PBChkImportarDocs_Click(sender As Object, e As EventArgs)
        ChkImportarDocs.Checked = False
        ChkImportarDocs_CheckedChanged(ChkImportarDocs, Nothing)
    End Sub
    Private Sub ChkImportarTabelas_CheckedChanged(sender As Object, e As EventArgs)
        If ChkImportarTabelas.Checked = True Then
            PBChkImportarTabelas.Visible = True
        Else
            PBChkImportarTabelas.Visible = False
            PBChkSelectAll.Visible = False
            RemoveAll = True
            ChkTodas.Checked = False
        End If
    End Sub
    Private Sub PBChkImportarTabelas_Click(sender As Object, e As EventArgs)
        ChkImportarTabelas.Checked = False
        ChkImportarTabelas_CheckedChanged(ChkImportarTabelas, Nothing)
    End Sub
    Private Sub ChkAlterarBD_CheckedChanged(sender As Object, e As EventArgs)
        If ChkAlterarBD.Checked = True Then
            PBChkAlterarDB.Visible = True
        Else
            PBChkAlterarDB.Visible = False
            PBChkSelectAll.Visible = False
            RemoveAll = True
            ChkTodas.Checked = False
        End If
    End Sub
    Private Sub PBChkAlterarDB_Click(sender As Object, e As EventArgs)
        ChkAlterarBD.Checked = False
        ChkAlterarBD_CheckedChanged(ChkAlterarBD, Nothing)
    End Sub
    Private Sub ChkVerPrecosCusto_CheckedChanged(sender As Object, e As EventArgs)
        If ChkVerPrecosCusto.Checked = True Then
            PBChkVerPrecoCusto.Visible = True
        Else
            PBChkVerPrecoCusto.Visible = False
            PBChkSelectAll.Visible = False
            RemoveAll = True
            ChkTodas.Checked = False
        End If
    End Sub
    Private Sub PBChkVerPrecoCusto_Click(sender As Object, e As EventArgs)
        ChkVerPrecosCusto.Checked = False
        ChkVerPrecosCusto_CheckedChanged(ChkVerPrecosCusto, Nothing)
    End Sub
    Private Sub PBCancelar_MouseHover(sender As Object, e As EventArgs)
        ' The picture and the label give the same hover result: the red-bordered rectangle
        ' replaces the picture. Both mouse-leave handlers restore the picture, so all four
        ' handlers must stay in step.
        ClsCores.CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub
    Private Sub LblCancelar_MouseHover(sender As Object, e As EventArgs)
        ClsCores.CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub
    ''' <summary>
    ''' Leaving either the label or the picture undoes the hover, whichever one the pointer
    ''' entered through.
    ''' </summary>
    Private Sub LblCancelar_MouseLeave(sender As Object, e As EventArgs)
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub
    Private Sub PBCancelar_MouseLeave(sender As Object, e As EventArgs)
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub
    Private Sub LblConfig4_Click(sender As Object, e As EventArgs)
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
    Private Sub LblConfig1_Click(sender As Object, e As EventArgs)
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
    Private Sub LblConfig2_Click(sender As Object, e As EventArgs)

    End Sub
    Private Sub LblConfig3_Click(sender As Object, e As EventArgs)

    End Sub
    Private Sub LblConfig5_Click(sender As Object, e As EventArgs)

    End Sub
    Private Sub DGVPerfis_KeyDown(sender As Object, e As KeyEventArgs)
        ' Only Tab and Delete are marked handled. Every other key is left for the grid.
        If e.KeyCode = Keys.Tab Or e.KeyCode = Keys.Delete Then
            e.Handled = True
        End If
    End Sub
    Private Sub PBGravarBranco_Click(sender As Object, e As EventArgs)
        ' LblNovo's click handler is reused with LblNovo as sender and Nothing as e, so that
        ' handler must not read e.
        Call LblNovo_Click(LblNovo, Nothing)
    End Sub
End Class
