Partial Public Class FrmPrincipalV2
    Inherits System.Windows.Forms.Form

    Private Sub LblUtilizadores_Click(sender As Object, e As EventArgs) Handles LblUtilizadores.Click
        FrmPrincipal.Close()
        CEmpresas()

        ' remove todos os forms
        Dim ListControlos As String() = {""}

        Dim intCount As Integer = 0

        ' Names are collected first and removed in a second pass, because removing children while
        ' walking PnlGlobal.Controls would alter the collection being iterated.
        For Each ctl In PnlGlobal.Controls
            ' The array grows by one slot per child, so after the loop its length equals intCount;
            ' with an empty panel it keeps its single initial entry and intCount stays 0.
            ReDim Preserve ListControlos(intCount)
            ListControlos(intCount) = ctl.name
            intCount += 1
        Next

        ' A zero count skips removal entirely, so the initial array entry is never used as a key.
        If (intCount > 0) Then
            For Each el In ListControlos
                If (PnlGlobal.Controls.Find(el, True).Length > 0) Then
                    Dim frmAnterior As Form = TryCast(PnlGlobal.Controls(el), Form)
                    PnlGlobal.Controls.RemoveByKey(el)
                    ' An import screen is kept: its automatic import runs on after it leaves the panel.
                    If frmAnterior IsNot Nothing AndAlso Not TypeOf frmAnterior Is FrmImportarArtigos Then frmAnterior.Dispose()
                End If
            Next
        End If
        If FormIsOpen(Application.OpenForms, GetType(FrmUtilizadoresV2)) Then
            Dim utilizadores As New FrmUtilizadoresV2
            ' A Form must have TopLevel set to False before it can be added to another control's
            ' Controls collection; Add throws otherwise.
            utilizadores.TopLevel = False
            utilizadores.AutoSize = True
            ' Fill makes the embedded form take the whole central panel left empty by the removal
            ' above.
            utilizadores.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(utilizadores)
            utilizadores.Show()
        Else
            Dim utilizadores As New FrmUtilizadoresV2
            utilizadores.TopLevel = False
            utilizadores.AutoSize = True
            utilizadores.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(utilizadores)
            utilizadores.Show()
        End If
    End Sub


    Private Sub PBUtilizadores_Click(sender As Object, e As EventArgs) Handles PBUtilizadores.Click
        ' Nothing is passed as the event arguments because the label handler never reads them.
        LblUtilizadores_Click(LblUtilizadores, Nothing)
    End Sub

    Private Sub LblOperadores_MouseHover(sender As Object, e As EventArgs) Handles LblOperadores.MouseHover
        ' The picture box handlers below colour this same label, so pointing at the icon or the
        ' text gives the same highlight.
        ClsCores.CorTextos_Vermelho(LblOperadores)
    End Sub

    Private Sub LblOperadores_MouseLeave(sender As Object, e As EventArgs) Handles LblOperadores.MouseLeave
        ClsCores.CorTextos_Branco(LblOperadores)
    End Sub

    Private Sub PBOperadores_MouseHover(sender As Object, e As EventArgs) Handles PBOperadores.MouseHover
        ClsCores.CorTextos_Vermelho(LblOperadores)
    End Sub

    Private Sub PBOperadores_MouseLeave(sender As Object, e As EventArgs) Handles PBOperadores.MouseLeave
        ClsCores.CorTextos_Branco(LblOperadores)
    End Sub

    Private Sub LblUtilizadores_MouseHover(sender As Object, e As EventArgs) Handles LblUtilizadores.MouseHover
        ClsCores.CorTextos_Vermelho(LblUtilizadores)
    End Sub

    Private Sub PBUtilizadores_MouseHover(sender As Object, e As EventArgs) Handles PBUtilizadores.MouseHover
        ClsCores.CorTextos_Vermelho(LblUtilizadores)
    End Sub

    Private Sub LblUtilizadores_MouseLeave(sender As Object, e As EventArgs) Handles LblUtilizadores.MouseLeave
        ClsCores.CorTextos_Branco(LblUtilizadores)
    End Sub

    Private Sub PBUtilizadores_MouseLeave(sender As Object, e As EventArgs) Handles PBUtilizadores.MouseLeave
        ClsCores.CorTextos_Branco(LblUtilizadores)
    End Sub

    Private Sub LblMenu_Click(sender As Object, e As EventArgs) Handles LblMenu.Click
        ' Remove only detaches the panel; it stays alive and can be added again.
        PnlGlobal.Controls.Remove(PnlOutrosV2)
    End Sub
    Private Sub LblOperadores_Click(sender As Object, e As EventArgs) Handles LblOperadores.Click
        FrmPrincipal.Close()
        CEmpresas()

        ' remove todos os forms
        Dim ListControlos As String() = {""}

        Dim intCount As Integer = 0

        For Each ctl In PnlGlobal.Controls
            ReDim Preserve ListControlos(intCount)
            ListControlos(intCount) = ctl.name
            intCount += 1
        Next

        If (intCount > 0) Then
            For Each el In ListControlos
                If (PnlGlobal.Controls.Find(el, True).Length > 0) Then
                    Dim frmAnterior As Form = TryCast(PnlGlobal.Controls(el), Form)
                    PnlGlobal.Controls.RemoveByKey(el)
                    If frmAnterior IsNot Nothing AndAlso Not TypeOf frmAnterior Is FrmImportarArtigos Then frmAnterior.Dispose()
                End If
            Next
        End If
        If FormIsOpen(Application.OpenForms, GetType(FrmOperadoresV2)) Then
            Dim operadores As New FrmOperadoresV2
            operadores.TopLevel = False
            operadores.AutoSize = True
            operadores.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(operadores)
            operadores.Show()
        Else
            Dim operadores As New FrmOperadoresV2
            operadores.TopLevel = False
            operadores.AutoSize = True
            operadores.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(operadores)
            operadores.Show()
        End If
    End Sub

    Private Sub PBOperadores_Click(sender As Object, e As EventArgs) Handles PBOperadores.Click
        LblOperadores_Click(LblOperadores, Nothing)
    End Sub

    Private Sub LblModoPagamento_Click(sender As Object, e As EventArgs) Handles LblModoPagamento.Click
        FrmPrincipal.Close()
        CEmpresas()

        ' remove todos os forms
        Dim ListControlos As String() = {""}

        Dim intCount As Integer = 0

        For Each ctl In PnlGlobal.Controls
            ReDim Preserve ListControlos(intCount)
            ListControlos(intCount) = ctl.name
            intCount += 1
        Next

        If (intCount > 0) Then
            For Each el In ListControlos
                If (PnlGlobal.Controls.Find(el, True).Length > 0) Then
                    Dim frmAnterior As Form = TryCast(PnlGlobal.Controls(el), Form)
                    PnlGlobal.Controls.RemoveByKey(el)
                    If frmAnterior IsNot Nothing AndAlso Not TypeOf frmAnterior Is FrmImportarArtigos Then frmAnterior.Dispose()
                End If
            Next
        End If
        If FormIsOpen(Application.OpenForms, GetType(FrmModosPagamentoV2)) Then
            Dim modopagamento As New FrmModosPagamentoV2
            modopagamento.TopLevel = False
            modopagamento.AutoSize = True
            modopagamento.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(modopagamento)
            modopagamento.Show()
        Else
            Dim modopagamento As New FrmModosPagamentoV2
            modopagamento.TopLevel = False
            modopagamento.AutoSize = True
            modopagamento.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(modopagamento)
            modopagamento.Show()
        End If

    End Sub


    Private Sub LblModoPagamento_MouseHover(sender As Object, e As EventArgs) Handles LblModoPagamento.MouseHover
        ClsCores.CorTextos_Vermelho(LblModoPagamento)
    End Sub

    Private Sub LblModoPagamento_MouseLeave(sender As Object, e As EventArgs) Handles LblModoPagamento.MouseLeave
        ClsCores.CorTextos_Branco(LblModoPagamento)
    End Sub


    Private Sub TimerInfoRolante_Tick(sender As Object, e As EventArgs) Handles TimerInfoRolante.Tick
        ' The banner has fully left the window once its right edge is past X = 0.
        If (LblInformacao.Location.X + LblInformacao.Width < 0) Then
            ' It restarts one label width from the left edge, e.g. Width 200 and X = -201 give X =
            ' 200.
            LblInformacao.Location = New System.Drawing.Point(LblInformacao.Width, LblInformacao.Location.Y)
        Else
            ' Each tick moves the banner 3 pixels left.
            LblInformacao.Location = New System.Drawing.Point(LblInformacao.Location.X - 3, LblInformacao.Location.Y)
        End If
    End Sub

    ''' <summary>
    ''' Opens one of the Outros panel's older screens in PnlGlobal the way LblOperadores_Click opens
    ''' FrmOperadoresV2: everything in PnlGlobal (the Outros panel too) is removed by name first.
    ''' </summary>
    Private Sub AbrirEmPnlGlobal(FormToOpen As Form)
        FrmPrincipal.Close()
        CEmpresas()

        ' remove todos os forms
        Dim ListControlos As String() = {""}
        Dim intCount As Integer = 0
        For Each ctl In PnlGlobal.Controls
            ReDim Preserve ListControlos(intCount)
            ListControlos(intCount) = ctl.name
            intCount += 1
        Next
        If (intCount > 0) Then
            For Each el In ListControlos
                If (PnlGlobal.Controls.Find(el, True).Length > 0) Then
                    Dim frmAnterior As Form = TryCast(PnlGlobal.Controls(el), Form)
                    PnlGlobal.Controls.RemoveByKey(el)
                    If frmAnterior IsNot Nothing AndAlso Not TypeOf frmAnterior Is FrmImportarArtigos Then frmAnterior.Dispose()
                End If
            Next
        End If

        FormToOpen.TopLevel = False
        FormToOpen.AutoSize = True
        FormToOpen.Dock = DockStyle.Fill
        PnlGlobal.Controls.Add(FormToOpen)
        FormToOpen.Show()
    End Sub

    Private Sub LblClientes_Click(sender As Object, e As EventArgs) Handles LblClientes.Click
        AbrirEmPnlGlobal(New FrmClientes)
    End Sub

    Private Sub PBClientes_Click(sender As Object, e As EventArgs) Handles PBClientes.Click
        LblClientes_Click(LblClientes, Nothing)
    End Sub

    Private Sub LblFornecedores_Click(sender As Object, e As EventArgs) Handles LblFornecedores.Click
        AbrirEmPnlGlobal(New FrmFornecedores)
    End Sub

    Private Sub PBFornecedores_Click(sender As Object, e As EventArgs) Handles PBFornecedores.Click
        LblFornecedores_Click(LblFornecedores, Nothing)
    End Sub

    Private Sub LblNutrientes_Click(sender As Object, e As EventArgs) Handles LblNutrientes.Click
        AbrirEmPnlGlobal(New FrmNutrientes)
    End Sub

    Private Sub PBNutrientes_Click(sender As Object, e As EventArgs) Handles PBNutrientes.Click
        LblNutrientes_Click(LblNutrientes, Nothing)
    End Sub

    Private Sub LblIngredientes_Click(sender As Object, e As EventArgs) Handles LblIngredientes.Click
        AbrirEmPnlGlobal(New FrmIngredientes)
    End Sub

    Private Sub PBIngredientes_Click(sender As Object, e As EventArgs) Handles PBIngredientes.Click
        LblIngredientes_Click(LblIngredientes, Nothing)
    End Sub

    ' Barcodes are edited only in the article screen FrmArtigos (its Códigos de Barras tab).
    Private Sub LblCBarras_Click(sender As Object, e As EventArgs) Handles LblCBarras.Click
        AbrirEmPnlGlobal(New FrmArtigos)
    End Sub

    Private Sub PBCBarras_Click(sender As Object, e As EventArgs) Handles PBCBarras.Click
        LblCBarras_Click(LblCBarras, Nothing)
    End Sub
End Class
