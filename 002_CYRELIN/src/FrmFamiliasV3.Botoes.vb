Partial Public Class FrmFamiliasV3
    Inherits System.Windows.Forms.Form

    '**********************************************************************************************************
    '****************************************** DECLARAÇÃO DE VARIÁVEIS ***************************************
    '**********************************************************************************************************

    '**********************************************************************************************************
    '************************************ BOTÕES AO CLICAR DIREITO OU ESQUERDO ********************************
    '**********************************************************************************************************

    Private Sub LblReceber_Click(sender As Object, e As EventArgs) Handles LblReceber.Click
        ' Names are collected first and removed in a second pass, because removing controls while
        ' enumerating PnlGlobal.Controls would change the collection under the For Each. The array
        ' starts as {""}, so with an empty panel iArray stays 0 and nothing is removed.
        Dim ArrayForm() As String = {""}
        Dim iArray As Integer = 0

        For Each ctl As Object In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve ArrayForm(iArray)
            ArrayForm(iArray) = ctl.name

            iArray = iArray + 1
        Next

        If iArray > 0 Then
            For iArray = LBound(ArrayForm) To UBound(ArrayForm)
                ' Names come only from direct children of PnlGlobal, so RemoveByKey finds the same
                ' control. If two children share a name, RemoveByKey takes the first match on each
                ' pass, so both are still removed.
                Dim col As Control() = FrmPrincipalV2.PnlGlobal.Controls.Find(ArrayForm(iArray), True)
                If col.Length > 0 Then
                    Dim oldCtl As Control = FrmPrincipalV2.PnlGlobal.Controls(ArrayForm(iArray))
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(ArrayForm(iArray))
                    ' Only forms are released (the main window's submenu panels are added again later),
                    ' once this click is over, as this form is one of them.
                    If TypeOf oldCtl Is Form Then FrmPrincipalV2.BeginInvoke(New MethodInvoker(AddressOf oldCtl.Dispose))
                End If
            Next
        End If

        ' Both branches build and embed a fresh FrmReceberFamilias in the same way.
        If MdlGeral.FormIsOpen(Application.OpenForms, GetType(FrmReceberFamilias)) Then
            Dim f As New FrmReceberFamilias
            ' A Form must have TopLevel set to False before it can be added as a child control;
            ' Controls.Add rejects a top-level form.
            f.TopLevel = False
            f.AutoSize = True
            ' Dock Fill makes the embedded form take the whole of PnlGlobal, which was just
            ' emptied.
            f.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(f)
            f.Show()
        Else
            Dim f As New FrmReceberFamilias
            f.TopLevel = False
            f.AutoSize = True
            f.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(f)
            f.Show()
        End If
    End Sub

    '**********************************************************************************************************
    '********************************************** OUTROS CÓDIGOS ********************************************
    '**********************************************************************************************************

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Setting the tooltips on every tick uses whatever ClsIdioma.Traducoes returns at that
        ' moment for the type and category code lists.
        TTInfo.SetToolTip(PBTipo, ClsIdioma.Traducoes("1 – Produto | 2 – Serviço | 3 – Outros | 4 - Taxas e encargos parafiscais"))
        TTInfo.SetToolTip(PBCategoria, ClsIdioma.Traducoes("1 – Mercadorias | 2 - Matérias primas | 3 – Produtos acabados | 4 – Subprodutos"))
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        ' The image handlers forward to the label handlers with Nothing as e, so those handlers
        ' must not read their event args.
        LblCancelar_Click(LblCancelar, Nothing)
    End Sub

    Private Sub PBCancelar_Click(sender As Object, e As EventArgs) Handles PBCancelar.Click
        LblCancelar_Click(LblCancelar, Nothing)
    End Sub

    ''' <summary>
    ''' The form closes before the organisation chart is built inside PnlGlobal. The picture
    ''' handlers call this with Nothing as e.
    ''' </summary>
    Private Sub LblCancelar_Click(sender As Object, e As EventArgs) Handles LblCancelar.Click
        Close()
        If FormIsOpen(Application.OpenForms, GetType(FrmOrganigramaV3)) Then
            Dim subMenu As New FrmOrganigramaV3 With {.TopLevel = False, .AutoSize = True}
            subMenu.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(subMenu)
            subMenu.Show()

        Else
            Dim subMenu As New FrmOrganigramaV3 With {.TopLevel = False, .AutoSize = True}
            subMenu.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(subMenu)
            subMenu.Show()

        End If
        FrmPrincipalV2.PnlGlobal.Select()
        ' Restores every side-menu button to its colour icon on the grey menu background, and the
        ' home button to white on red.
        FrmPrincipalV2.BtnArtigos.BackgroundImage = My.Resources.artigos_menu_color_50x50
        FrmPrincipalV2.BtnFamilias.BackgroundImage = My.Resources.familia_menu_color_50x50
        FrmPrincipalV2.BtnLojas.BackgroundImage = My.Resources.loja_menu_color_50x50
        FrmPrincipalV2.BtnDepartamentos.BackgroundImage = My.Resources.departamento_menu_color_50x50
        FrmPrincipalV2.BtnUnidades.BackgroundImage = My.Resources.unidades_menu_color_50x50
        FrmPrincipalV2.BtnTaxas.BackgroundImage = My.Resources.taxa_menu_color_50x50
        FrmPrincipalV2.BtnUtilizadores.BackgroundImage = My.Resources.utilizadores_menu_color_50x50
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnArtigos)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnFamilias)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnLojas)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnDepartamentos)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnUnidades)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnTaxas)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnUtilizadores)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnArtigos)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnFamilias)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnLojas)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnDepartamentos)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnUnidades)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnTaxas)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnUtilizadores)
        FrmPrincipalV2.PBHome.Image = My.Resources.home_white
        ClsCores.CorFundo_Vermelho(FrmPrincipalV2.PBHome)
    End Sub

    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click
        LblReceber_Click(LblReceber, Nothing)
    End Sub

    Private Sub PBReceber_Click(sender As Object, e As EventArgs) Handles PBReceber.Click
        LblReceber_Click(LblReceber, Nothing)
    End Sub

    Private Sub PictureBox9_Click(sender As Object, e As EventArgs) Handles PictureBox9.Click
        LblEnviar_Click(LblEnviar, Nothing)
    End Sub

    Private Sub PBEnviar_Click(sender As Object, e As EventArgs) Handles PBEnviar.Click
        LblEnviar_Click(LblEnviar, Nothing)
    End Sub

    Private Sub PictureBox4_MouseHover(sender As Object, e As EventArgs) Handles PictureBox4.MouseHover
        LblCancelar_MouseHover(LblCancelar, Nothing)
    End Sub

    Private Sub PictureBox4_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox4.MouseLeave
        LblCancelar_MouseLeave(LblCancelar, Nothing)
    End Sub

    Private Sub PictureBox8_MouseHover(sender As Object, e As EventArgs) Handles PictureBox8.MouseHover
        LblReceber_MouseHover(LblReceber, Nothing)
    End Sub

    Private Sub PictureBox8_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox8.MouseLeave
        LblReceber_MouseLeave(LblReceber, Nothing)
    End Sub

    Private Sub PictureBox9_MouseHover(sender As Object, e As EventArgs) Handles PictureBox9.MouseHover
        LblEnviar_MouseHover(LblEnviar, Nothing)
    End Sub

    Private Sub PictureBox9_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox9.MouseLeave
        LblEnviar_MouseLeave(LblEnviar, Nothing)
    End Sub

    Private Sub PBMostrarTipos_Click(sender As Object, e As EventArgs) Handles PBMostrarTipos.Click
        CmbTipo.DroppedDown = True
    End Sub

    Private Sub PBMostrarCategorias_Click(sender As Object, e As EventArgs) Handles PBMostrarCategorias.Click
        CmbCategoria.DroppedDown = True
    End Sub

    Private Sub PBMostrarTip_Click(sender As Object, e As EventArgs) Handles PBMostrarTip.Click
        ' The dropdown always opens. Edit mode is entered only when the caption is not the
        ' translated "Nova Família", so new-record mode is tracked through the label text. A
        ' language change that alters that caption changes this test.
        CmbTipo.DroppedDown = True
        ' This block is repeated in PBMostrarCat_Click; keep the two in step. Unlike EditAllIn, it
        ' also enables both combos and shows the PBTipo and PBCategoria code hints, and it leaves
        ' the cancel controls visible.
        If LblFamiliaEsq.Text <> ClsIdioma.Traducoes("Nova Família") Then
            LblFamiliaEsq.Text = ClsIdioma.Traducoes("Editar")
            ClsCores.CorFundo_Vermelho(LblFamiliaEsq)
            ClsCores.CorFundo_Vermelho(PnlSuperiorFamilia)
            RSGravar.Visible = True
            PBGrava.Visible = True
            LblGravar.Visible = True
            ClsCores.CorFundo_Branco(TxtCodigo)
            ClsCores.CorFundo_Branco(TxtDescricao)
            ClsCores.CorFundo_Branco(TxtDescricao2)
            ClsCores.CorFundo_Branco(CmbTipo)
            ClsCores.CorFundo_Branco(CmbCategoria)
            ClsCores.CorFundo_Branco(TxtSeccao)
            ClsCores.CorFundo_Branco(TxtSeccao2)
            ClsCores.CorFundo_Cinza(PBEscImg)
            RSCodigo.Visible = False
            RSDescricao_1.Visible = False
            RSDescricao_2.Visible = False
            RSTipo.Visible = False
            RSCategoria.Visible = False
            RSSeccao_1.Visible = False
            RSSeccao_2.Visible = False
            RSCodigo2.Visible = True
            RSDescricao_1_2.Visible = True
            RSDescricao_2_2.Visible = True
            RSTipo2.Visible = True
            RSCategoria2.Visible = True
            ' The second section shapes are hidden too, so neither outline set is drawn around the
            ' section fields in edit mode.
            RSSeccao_1_2.Visible = False
            RSSeccao_2_2.Visible = False
            TxtCodigo.Enabled = True
            CmbTipo.Enabled = True
            CmbCategoria.Enabled = True
            PBTipo.Visible = True
            PBCategoria.Visible = True
        End If
    End Sub

    Private Sub PBMostrarCat_Click(sender As Object, e As EventArgs) Handles PBMostrarCat.Click
        CmbCategoria.DroppedDown = True
        If LblFamiliaEsq.Text <> ClsIdioma.Traducoes("Nova Família") Then
            LblFamiliaEsq.Text = ClsIdioma.Traducoes("Editar")
            ClsCores.CorFundo_Vermelho(LblFamiliaEsq)
            ClsCores.CorFundo_Vermelho(PnlSuperiorFamilia)
            RSGravar.Visible = True
            PBGrava.Visible = True
            LblGravar.Visible = True
            ClsCores.CorFundo_Branco(TxtCodigo)
            ClsCores.CorFundo_Branco(TxtDescricao)
            ClsCores.CorFundo_Branco(TxtDescricao2)
            ClsCores.CorFundo_Branco(CmbTipo)
            ClsCores.CorFundo_Branco(CmbCategoria)
            ClsCores.CorFundo_Branco(TxtSeccao)
            ClsCores.CorFundo_Branco(TxtSeccao2)
            ClsCores.CorFundo_Cinza(PBEscImg)
            RSCodigo.Visible = False
            RSDescricao_1.Visible = False
            RSDescricao_2.Visible = False
            RSTipo.Visible = False
            RSCategoria.Visible = False
            RSSeccao_1.Visible = False
            RSSeccao_2.Visible = False
            RSCodigo2.Visible = True
            RSDescricao_1_2.Visible = True
            RSDescricao_2_2.Visible = True
            RSTipo2.Visible = True
            RSCategoria2.Visible = True
            RSSeccao_1_2.Visible = False
            RSSeccao_2_2.Visible = False
            TxtCodigo.Enabled = True
            CmbTipo.Enabled = True
            CmbCategoria.Enabled = True
            PBTipo.Visible = True
            PBCategoria.Visible = True
        End If
    End Sub

    Private Sub PBGrava_Click(sender As Object, e As EventArgs) Handles PBGrava.Click
        LblGravar_Click(LblGravar, Nothing)
    End Sub

    Private Sub RSGravar_Click(sender As Object, e As EventArgs) Handles RSGravar.Click
        LblGravar_Click(LblGravar, Nothing)
    End Sub

    ''' <summary>
    ''' Returns Nothing and is called only for its side effects. It does not enable CmbTipo or
    ''' CmbCategoria or show the code hints. It does hide the cancel controls and PictureBox1.
    ''' </summary>
    Private Function EditAllIn()
        LblFamiliaEsq.Text = ClsIdioma.Traducoes("Editar")
        ClsCores.CorFundo_Vermelho(LblFamiliaEsq)
        ClsCores.CorFundo_Vermelho(PnlSuperiorFamilia)
        RSGravar.Visible = True
        PBGrava.Visible = True
        LblGravar.Visible = True
        ClsCores.CorFundo_Branco(TxtCodigo)
        ClsCores.CorFundo_Branco(TxtDescricao)
        ClsCores.CorFundo_Branco(TxtDescricao2)
        ClsCores.CorFundo_Branco(CmbTipo)
        ClsCores.CorFundo_Branco(CmbCategoria)
        ClsCores.CorFundo_Branco(TxtSeccao)
        ClsCores.CorFundo_Branco(TxtSeccao2)
        ClsCores.CorFundo_Cinza(PBEscImg)
        RSCodigo.Visible = False
        RSDescricao_1.Visible = False
        RSDescricao_2.Visible = False
        RSTipo.Visible = False
        RSCategoria.Visible = False
        RSSeccao_1.Visible = False
        RSSeccao_2.Visible = False
        RSCodigo2.Visible = True
        RSDescricao_1_2.Visible = True
        RSDescricao_2_2.Visible = True
        RSTipo2.Visible = True
        RSCategoria2.Visible = True
        RSSeccao_1_2.Visible = False
        RSSeccao_2_2.Visible = False
        TxtCodigo.Enabled = True
        RSCancelar.Visible = False
        PBCancela.Visible = False
        LblCancela.Visible = False
        PictureBox1.Visible = False
        ClsCores.CorTextos_Branco(LblCancela)
        Return Nothing
    End Function

    ''' <summary>
    ''' ModifiedChanged fires when a box's Modified flag changes, not on every keystroke. Every box
    ''' listed switches the form into edit mode in the same way.
    ''' </summary>
    Private Sub ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        TxtCodigo.ModifiedChanged, TxtDescricao.ModifiedChanged, TxtDescricao2.ModifiedChanged,
        TxtEscolherImagem.ModifiedChanged, TxtSeccao.ModifiedChanged, TxtSeccao2.ModifiedChanged

        VerificaAlteracoes(CType(sender, Control))

    End Sub

    ''' <summary>
    ''' Puts the record into edit mode with the cancel controls shown. A new family keeps its "Nova
    ''' Família" caption, and only an edit of an existing one marks unsaved changes in BCancelar.
    ''' </summary>
    Private Sub VerificaAlteracoes(ByVal ctl As Control)
        If LblFamiliaEsq.Text <> ClsIdioma.Traducoes("Nova Família") Then
            EditAllIn()
        End If

        RSCancelar.Visible = True
        PBCancela.Visible = True
        LblCancela.Visible = True
        PictureBox1.Visible = True

        ClsCores.CorTextos_Preto(LblCancela)
        If LblCancela.Visible = True And LblFamiliaEsq.Text = ClsIdioma.Traducoes("Editar") Then
            BCancelar = True
        Else
            BCancelar = False
        End If
    End Sub

    Private Sub PBCancela_Click(sender As Object, e As EventArgs) Handles PBCancela.Click
        ' The flag is set before the call, so it is already True while DGVFamilias_CellEnter runs.
        ' That handler receives Nothing for e.
        BCancelar = True
        DGVFamilias_CellEnter(DGVFamilias, Nothing)
    End Sub

    Private Sub LblCancela_Click(sender As Object, e As EventArgs) Handles LblCancela.Click
        BCancelar = True
        DGVFamilias_CellEnter(DGVFamilias, Nothing)
    End Sub

    Private Sub RSCancelar_Click(sender As Object, e As EventArgs) Handles RSCancelar.Click
        BCancelar = True
        DGVFamilias_CellEnter(DGVFamilias, Nothing)
    End Sub

    Private Sub CmbCategoria_KeyDown(sender As Object, e As KeyEventArgs) Handles CmbCategoria.KeyDown
        ' Enter and Down move focus to the next field, and Up ("+" is Shift) to the previous one.
        ' SendKeys queues the Tab, so the move happens after this handler returns.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            SendKeys.Send("{TAB}")
        End If
        If e.KeyCode = Keys.Up Then
            SendKeys.Send("+{TAB}")
        End If
    End Sub

    Private Sub TxtCodigo_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtCodigo.KeyDown, TxtDescricao.KeyDown,
        TxtDescricao2.KeyDown, TxtEscolherImagem.KeyDown, TxtSeccao.KeyDown, TxtSeccao2.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            SendKeys.Send("{TAB}")
        End If
        If e.KeyCode = Keys.Up Then
            SendKeys.Send("+{TAB}")
        End If
    End Sub

    Private Sub CmbTipo_KeyDown(sender As Object, e As KeyEventArgs) Handles CmbTipo.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            SendKeys.Send("{TAB}")
        End If
        If e.KeyCode = Keys.Up Then
            SendKeys.Send("+{TAB}")
        End If
    End Sub

    Private Sub DGVFamilias_KeyDown(sender As Object, e As KeyEventArgs) Handles DGVFamilias.KeyDown
        ' Marking Tab and Delete as handled keeps the grid from acting on these keys in KeyDown.
        If e.KeyCode = Keys.Tab Or e.KeyCode = Keys.Delete Then
            e.Handled = True
        End If
    End Sub

    Private Sub TxtDescricao_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtDescricao.KeyPress
        ' KeyPress fires before the typed character reaches Text, so the text read here does not
        ' yet include the key being pressed.
        VerificaAlteracoes(sender)
    End Sub

    Private Sub TxtDescricao2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtDescricao2.KeyPress
        VerificaAlteracoes(sender)
    End Sub

    Private Sub PBGravarBranco_Click(sender As Object, e As EventArgs) Handles PBGravarBranco.Click
        ' Despite its name, this image starts a new record through LblNovo_Click rather than
        ' saving.
        LblNovo_Click(LblNovo, Nothing)
    End Sub

    ''' <summary>
    ''' Puts the form into new-family mode: the edit look with the "Nova Família" caption, empty
    ''' fields and no grid selection. A blank code is given the next free one when saved.
    ''' </summary>
    Private Sub LblNovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblNovo.Click
        EditAllIn()
        LblFamiliaEsq.Text = ClsIdioma.Traducoes("Nova Família")

        PBGravarBranco.Visible = False
        PBGravarVermelho.Visible = True

        ClsCores.CorTextos_Branco(LblNovo)
        LblNovo.BackColor = Color.FromArgb(213, 37, 36)

        TxtCodigo.Text = ""
        TxtDescricao.Text = ""
        TxtDescricao2.Text = ""
        CmbTipo.SelectedIndex = -1
        CmbCategoria.SelectedIndex = -1
        TxtSeccao.Text = ""
        TxtSeccao2.Text = ""
        TxtEscolherImagem.Text = ClsIdioma.Traducoes("Escolher Imagem")
        CmbTipo.Enabled = True
        CmbCategoria.Enabled = True
        PBTipo.Visible = True
        PBCategoria.Visible = True
        ' Delete stays disabled while a new family is being typed.
        PBDelete.Enabled = False
        TxtCodigo.Focus()

        DGVFamilias.ClearSelection()

        BCancelar = False

    End Sub
End Class
