Partial Public Class FrmLojasV2
    Inherits System.Windows.Forms.Form

    '######################## ABRIR/ALTERAR O DESIGN CONSOANTE A LISTA/DETALHE   ################################
    '############################################################################################################
    Private Sub PBLista_Click(sender As Object, e As EventArgs) Handles PBLista.Click
        ' Switches to list view: grid headers and search on, tiles and arrows off. The screen is
        ' then rebuilt as a new embedded form.
        PBLista.Visible = False
        PBListaRed.Visible = True

        PBGrelha.Visible = True
        PBGrelhaRed.Visible = False

        PnlEmpresas.Visible = False
        LblCCodigo.Visible = True
        LBLCDescricao.Visible = True
        LblCLocalizacao.Visible = True

        PBDelete.Visible = True

        RectangleShape7.Visible = True
        PictureBox2.Visible = True

        TxtProcurar.Visible = True
        PBApagarPesquisa.Visible = True

        ' This resets the tile strip to its first page, -100, the start offset the slide timers
        ' expect.
        pnlPrincipal.Location = New Point(-100, 0)
        PictureBoxDireita.Visible = False
        PictureBoxEsquerda.Visible = False
        PBBarra.Visible = True
        PnlEsqDir.Visible = False
        PnlEsqDir2.Visible = False

        DGVLojas.ClearSelection()

        ' With at least one row, row 0 becomes the current and selected row.
        If DGVLojas.Rows.Count > 0 Then
            DGVLojas.CurrentCell = DGVLojas.Rows(0).Cells(0)
            DGVLojas.Rows(0).Selected = True
        End If
        RectangleShape7.Visible = True
        LblContador.Visible = True

        ' Rows get a fixed height of 30 pixels, and resizing is then turned off so they stay that
        ' way.
        For i As Integer = 0 To DGVLojas.Rows.Count - 1
            Dim Row As DataGridViewRow = DGVLojas.Rows(i)
            Row.Height = 30
        Next

        DGVLojas.AllowUserToResizeRows = False

        PBLista.Visible = False
        PBListaRed.Visible = True
        PBGrelha.Visible = True
        PBGrelhaRed.Visible = False


        ' Above 16 rows, the grid's own scrollbars are replaced by a 3-pixel bar docked inside the
        ' grid at its right edge, as tall as the grid.
        If (DGVLojas.RowCount > 16) Then

            Me.VScrollBarL.Width = 3
            Me.VScrollBarL.Dock = System.Windows.Forms.DockStyle.Right
            Me.VScrollBarL.Height = DGVLojas.Height
            DGVLojas.ScrollBars = System.Windows.Forms.ScrollBars.None
            DGVLojas.Controls.Add(Me.VScrollBarL)
        Else
            VScrollBarL.Visible = False
        End If

        Dim ControlArray As String() = {""}
        Dim i2 As Integer = 0

        ' Names are gathered first and removed in a second pass, so PnlGlobal.Controls is not
        ' changed while For Each walks it.
        For Each c In FrmPrincipalV2.PnlGlobal.Controls

            ReDim Preserve ControlArray(i2)
            ControlArray(i2) = c.name
            i2 += 1

        Next

        ' With no child controls, i2 stays 0 and the removal pass is skipped.
        If i2 > 0 Then
            For i2 = LBound(ControlArray) To UBound(ControlArray)
                ' Find also searches nested controls, but RemoveByKey only removes a direct child
                ' with that name.
                If FrmPrincipalV2.PnlGlobal.Controls.Find(ControlArray(i2), True).Length > 0 Then
                    Dim ctlRem As Control = FrmPrincipalV2.PnlGlobal.Controls(ControlArray(i2))
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(ControlArray(i2))
                    ' Only forms are released (the main window's submenu panels are added again later),
                    ' once this click is over, as this form is one of them.
                    If TypeOf ctlRem Is Form Then
                        FrmPrincipalV2.BeginInvoke(New MethodInvoker(AddressOf ctlRem.Dispose))
                    End If
                End If
            Next
        End If

        ' Both branches build the same embedded screen, so a fresh FrmLojasV2 fills PnlGlobal
        ' whatever FormIsOpen returns.
        If MdlGeral.FormIsOpen(Application.OpenForms, GetType(FrmLojasV2)) Then

            Dim form As New FrmLojasV2
            ' A Form can only be added to another control's Controls collection when TopLevel is
            ' False; otherwise Controls.Add throws.
            form.TopLevel = False
            form.AutoSize = True
            form.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(form)
            form.Show()

        Else

            Dim form As New FrmLojasV2
            form.TopLevel = False
            form.AutoSize = True
            form.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(form)
            form.Show()

        End If

    End Sub

    '######################## SCROLL AO LONGO DAS LOJAS NA PARTE DESTE  ################################
    '###################################################################################################
    Private Sub TimerDireita_Tick(sender As Object, e As EventArgs) Handles TimerDireita.Tick
        ' Only -100 and -1100 start a slide; at any other offset the tick does nothing and the
        ' timer keeps running.
        If pnlPrincipal.Left = -100 Then
            ' Pages sit at Left -100, -1100 and -2100. Five steps of 200 move exactly one page
            ' (-100 - 5 × 200 = -1100), and the stop test uses equality, so the step must divide
            ' the 1000-pixel gap exactly.
            Do Until pnlPrincipal.Left = -1100
                pnlPrincipal.Left = pnlPrincipal.Left - 200
                ' The whole slide runs inside one tick on the UI thread. Refresh repaints each
                ' step because no messages are pumped until the loop ends.
                System.Threading.Thread.Sleep(2)
                Me.Refresh()
            Loop
            ' With 18 tiles over three pages, the right arrow stays only if Count is above the 12
            ' tiles shown up to the second page.
            If Count > 12 Then
                PictureBoxDireita.Visible = True
            Else
                PictureBoxDireita.Visible = False
            End If
            PictureBoxEsquerda.Visible = True
            TimerDireita.Stop()

        Else
            If pnlPrincipal.Left = -1100 Then
                Do Until pnlPrincipal.Left = -2100
                    pnlPrincipal.Left = pnlPrincipal.Left - 200
                    System.Threading.Thread.Sleep(2)
                    Me.Refresh()
                Loop
                ' On the third page the right arrow needs Count above 18, the last tile slot.
                If Count > 18 Then
                    PictureBoxDireita.Visible = True
                Else
                    PictureBoxDireita.Visible = False
                End If
                TimerDireita.Stop()
            Else
            End If
        End If
    End Sub

    '######################## SCROLL AO LONGO DAS LOJAS NA PARTE ESQUERDA ################################
    '###################################################################################################
    Private Sub TimerEsquerda_Tick(sender As Object, e As EventArgs) Handles TimerEsquerda.Tick
        ' This mirrors TimerDireita: -1100 goes back to -100 and -2100 back to -1100, in steps of
        ' 200.
        If pnlPrincipal.Left = -1100 Then
            Do Until pnlPrincipal.Left = -100
                pnlPrincipal.Left = pnlPrincipal.Left + 200
                System.Threading.Thread.Sleep(2)
                Me.Refresh()
            Loop
            ' On the first page there is nothing further to the left, so the left arrow is hidden
            ' and focus moves to the right arrow.
            PictureBoxEsquerda.Visible = False
            PictureBoxDireita.Visible = True
            PictureBoxDireita.Focus()
            TimerEsquerda.Stop()
        Else
            If pnlPrincipal.Left = -2100 Then
                Do Until pnlPrincipal.Left = -1100
                    pnlPrincipal.Left = pnlPrincipal.Left + 200
                    System.Threading.Thread.Sleep(2)
                    Me.Refresh()
                Loop
                ' From the third page the left arrow stays visible, since the first page is still
                ' to the left.
                PictureBoxDireita.Visible = True
                TimerEsquerda.Stop()
            Else
            End If
        End If
    End Sub

    '###############################   esquerda/direita   ###############################################
    '####################################################################################################
    Private Sub PictureBoxEsquerda_Click(sender As Object, e As EventArgs) Handles PictureBoxEsquerda.Click
        ' Leaving a page drops any pending new or edit state before the slide starts: boxes are
        ' greyed, RS*1 frames are shown, RS*2 frames are hidden and the save icon goes back to
        ' white.
        ClsCores.CorTextos_Vermelho(LblNovo)
        ClsCores.CorTextos_Vermelho(LblNome)

        ClsCores.CorTextos_Preto(LblGravar)
        ClsCores.CorTextos_PretoMAX(LblCancelar)
        ClsCores.CorTextos_PretoMAX(LblIndicacao)

        ClsCores.CorFundo_Vermelho(LblLojasEsq)
        ClsCores.CorFundo_Vermelho(PnlSuperiorFamilia)
        ClsCores.CorTextos_Branco(LblLojasEsq)

        TxtCodigo.BackColor = Color.WhiteSmoke
        TxtNomeLoja.BackColor = Color.WhiteSmoke
        TxtAno.BackColor = Color.WhiteSmoke
        TxtLocalizacao.BackColor = Color.WhiteSmoke
        TxtArmazem.BackColor = Color.WhiteSmoke
        TxtIp.BackColor = Color.WhiteSmoke
        TxtResponsavel.BackColor = Color.WhiteSmoke
        TxtTelefone.BackColor = Color.WhiteSmoke
        TxtEmail.BackColor = Color.WhiteSmoke

        RSCodigo1.Visible = True
        RSNomeLoja1.Visible = True
        RSLocalizacao1.Visible = True
        RSArmazem1.Visible = True
        RSIP1.Visible = True

        RSResponsavel1.Visible = True
        RSTelefone1.Visible = True
        RSEmail1.Visible = True

        RSCodigo2.Visible = False
        RSNomeLoja2.Visible = False
        RSLocalizacao2.Visible = False
        RSArmazem2.Visible = False
        RSIP2.Visible = False

        RSResponsavel2.Visible = False
        RSTelefone2.Visible = False
        RSEmail2.Visible = False

        LblLojasEsq.Text = ClsIdioma.Traducoes("Lojas")
        PBGravarVermelho.Visible = False
        PBGravarBranco.Visible = True

        ClsCores.CorTextos_Preto(LblNovo)
        ClsCores.CorFundo_Branco(LblNovo)

        ' The slide itself runs in TimerEsquerda_Tick, which stops the timer once the target
        ' offset is reached.
        TimerEsquerda.Start()
    End Sub

    Private Sub PictureBoxDireita_Click(sender As Object, e As EventArgs) Handles PictureBoxDireita.Click
        ClsCores.CorTextos_Vermelho(LblNovo)
        ClsCores.CorTextos_Vermelho(LblNome)
        ClsCores.CorTextos_Preto(LblGravar)
        ClsCores.CorTextos_PretoMAX(LblCancelar)
        ClsCores.CorTextos_PretoMAX(LblIndicacao)

        LblLojasEsq.BackColor = Color.Silver
        ClsCores.CorFundo_Vermelho(PnlSuperiorFamilia)
        ClsCores.CorTextos_Branco(LblLojasEsq)

        TxtCodigo.BackColor = Color.WhiteSmoke
        TxtNomeLoja.BackColor = Color.WhiteSmoke
        TxtAno.BackColor = Color.WhiteSmoke
        TxtLocalizacao.BackColor = Color.WhiteSmoke
        TxtArmazem.BackColor = Color.WhiteSmoke
        TxtIp.BackColor = Color.WhiteSmoke
        TxtResponsavel.BackColor = Color.WhiteSmoke
        TxtTelefone.BackColor = Color.WhiteSmoke
        TxtEmail.BackColor = Color.WhiteSmoke

        RSCodigo1.Visible = True
        RSNomeLoja1.Visible = True
        RSLocalizacao1.Visible = True
        RSArmazem1.Visible = True
        RSIP1.Visible = True

        RSResponsavel1.Visible = True
        RSTelefone1.Visible = True
        RSEmail1.Visible = True

        RSCodigo2.Visible = False
        RSNomeLoja2.Visible = False
        RSLocalizacao2.Visible = False
        RSArmazem2.Visible = False
        RSIP2.Visible = False

        RSResponsavel2.Visible = False
        RSTelefone2.Visible = False
        RSEmail2.Visible = False

        LblLojasEsq.Text = ClsIdioma.Traducoes("Lojas")
        PBGravarVermelho.Visible = False
        PBGravarBranco.Visible = True

        ClsCores.CorTextos_Preto(LblNovo)
        ClsCores.CorFundo_Branco(LblNovo)

        ' The slide runs in TimerDireita_Tick, which stops the timer on arrival.
        TimerDireita.Start()
    End Sub

    '############################     WITCH PANEL     #####################################
    '######################################################################################
    Private Sub PnlEmp1_Click(sender As Object, e As EventArgs) Handles PnlEmp1.Click
        ' Each tile passes the grid, a label name and the code from its own LblCodEmpresa label.
        Click_Empresas(DGVLojas, "LblCodEmpresa", LblCodEmpresa1.Text)
    End Sub
    Private Sub PnlEmp2_Click(sender As Object, e As EventArgs) Handles PnlEmp2.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa2", LblCodEmpresa2.Text)
    End Sub
    Private Sub PnlEmp3_Click(sender As Object, e As EventArgs) Handles PnlEmp3.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa3", LblCodEmpresa3.Text)
    End Sub
    Private Sub PnlEmp4_Click(sender As Object, e As EventArgs) Handles PnlEmp4.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa4", LblCodEmpresa4.Text)
    End Sub
    Private Sub PnlEmp5_Click(sender As Object, e As EventArgs) Handles PnlEmp5.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa5", LblCodEmpresa5.Text)
    End Sub
    Private Sub PnlEmp6_Click(sender As Object, e As EventArgs) Handles PnlEmp6.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa6", LblCodEmpresa6.Text)
    End Sub
    Private Sub PnlEmp7_Click(sender As Object, e As EventArgs) Handles PnlEmp7.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa7", LblCodEmpresa7.Text)
    End Sub
    Private Sub PnlEmp8_Click(sender As Object, e As EventArgs) Handles PnlEmp8.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa8", LblCodEmpresa8.Text)
    End Sub
    Private Sub PnlEmp9_Click(sender As Object, e As EventArgs) Handles PnlEmp9.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa9", LblCodEmpresa9.Text)
    End Sub
    Private Sub PnlEmp10_Click(sender As Object, e As EventArgs) Handles PnlEmp10.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa10", LblCodEmpresa10.Text)
    End Sub
    Private Sub PnlEmp11_Click(sender As Object, e As EventArgs) Handles PnlEmp11.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa11", LblCodEmpresa11.Text)
    End Sub
    Private Sub PnlEmp12_Click(sender As Object, e As EventArgs) Handles PnlEmp12.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa12", LblCodEmpresa12.Text)
    End Sub
    Private Sub PnlEmp13_Click(sender As Object, e As EventArgs) Handles PnlEmp13.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa13", LblCodEmpresa13.Text)
    End Sub
    Private Sub PnlEmp14_Click(sender As Object, e As EventArgs) Handles PnlEmp14.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa14", LblCodEmpresa14.Text)
    End Sub
    Private Sub PnlEmp15_Click(sender As Object, e As EventArgs) Handles PnlEmp15.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa15", LblCodEmpresa15.Text)
    End Sub
    Private Sub PnlEmp16_Click(sender As Object, e As EventArgs) Handles PnlEmp16.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa16", LblCodEmpresa16.Text)
    End Sub
    Private Sub PnlEmp17_Click(sender As Object, e As EventArgs) Handles PnlEmp17.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa17", LblCodEmpresa17.Text)
    End Sub
    Private Sub PnlEmp18_Click(sender As Object, e As EventArgs) Handles PnlEmp18.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa18", LblCodEmpresa18.Text)
    End Sub

    '###############################          EDITAR LOJAS          ##################################
    '#################################################################################################
    Private Sub ValueChanged(sender As Object, e As EventArgs) _
    Handles TxtCodigo.ModifiedChanged, TxtNomeLoja.ModifiedChanged, TxtAno.ModifiedChanged,
    TxtLocalizacao.ModifiedChanged, TxtArmazem.ModifiedChanged, TxtIp.ModifiedChanged, TxtResponsavel.ModifiedChanged, TxtTelefone.ModifiedChanged,
    TxtEmail.ModifiedChanged
        ' ModifiedChanged fires when a box's Modified flag changes, not on every keystroke, so
        ' this runs once per flag change rather than per character.
        VerificaAlteracoes(CType(sender, Control))
    End Sub

    ' ALTÉRAÇÕES 
    Private Sub VerificaAlteracoes(ctl As Control)
        ' RSGravar is already visible in new-shop mode, so the "Nova Loja" title is kept; only a
        ' plain view switches to "Editar".
        If RSGravar.Visible = False Then
            LblLojasEsq.Text = ClsIdioma.Traducoes("Editar")
        End If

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

        RSCancelar.Visible = True
        PBCancela.Visible = True
        LblCancela.Visible = True
        PictureBox1.Visible = True
        PictureBox3.Visible = True

        ClsCores.CorTextos_Preto(LblCancela)

        ' BCancelar is True only while the title reads exactly the translated "Editar".
        If LblCancela.Visible = True And LblLojasEsq.Text = ClsIdioma.Traducoes("Editar") Then
            BCancelar = True
        Else
            BCancelar = False
        End If
    End Sub

    '###############################          Nova Loja          ##################################
    '############################################################################################
    Private Sub LblNovo_Click(sender As Object, e As EventArgs) Handles LblNovo.Click
        'VERSAO FREE SO CRIAR UMA LOJA
        If My.Settings.VrsFREE = True And QtdIPS() = 1 Then
            ' The limit is checked before anything is cleared, so a refused request leaves the
            ' current shop and its fields untouched.
            MsgBox(ClsIdioma.Traducoes("A Versão FREE só permite 1 Loja") + "!", MsgBoxStyle.Information, ClsIdioma.Traducoes("INFORMAÇÃO"))
            Exit Sub
        End If

        LblLojasEsq.Text = ClsIdioma.Traducoes("Nova Loja")
        ClsCores.CorFundo_VermelhoEditar(LblLojasEsq)
        ClsCores.CorFundo_VermelhoEditar(PnlSuperiorFamilia)

        PBGravarBranco.Visible = False
        PBGravarVermelho.Visible = True


        ClsCores.CorTextos_Branco(LblNovo)
        ' Novo stays highlighted in this red until an arrow click sets its background back to
        ' white.
        LblNovo.BackColor = Color.FromArgb(213, 37, 36)

        RSGravar.Visible = True
        PBGrava.Visible = True
        LblGravar.Visible = True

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

        TxtCodigo.Text = ""
        TxtNomeLoja.Text = ""
        TxtAno.Text = ""
        TxtLocalizacao.Text = ""
        TxtArmazem.Text = ""
        TxtIp.Text = ""
        TxtResponsavel.Text = ""
        TxtTelefone.Text = ""
        TxtEmail.Text = ""

        ' The fields are blank at this point, and focus goes to TxtCodigo so typing starts at the
        ' code.
        TxtCodigo.Select()

        PBLista.Visible = False
        PBListaRed.Visible = True
        PBGrelha.Visible = True
        PBGrelhaRed.Visible = False

        PnlEmpresas.Visible = False
        LblCCodigo.Visible = True
        LBLCDescricao.Visible = True
        LblCLocalizacao.Visible = True

        PBDelete.Visible = True

        RectangleShape7.Visible = True
        PictureBox2.Visible = True

        TxtProcurar.Visible = True
        PBApagarPesquisa.Visible = True

        ' -100 is the first tile page, one of the offsets the slide timers accept; both arrows are
        ' hidden while adding.
        pnlPrincipal.Location = New Point(-100, 0)
        PictureBoxDireita.Visible = False
        PictureBoxEsquerda.Visible = False
        ' Delete stays disabled while the new shop is unsaved.
        PBDelete.Enabled = False

        BtnInfo.BackColor = Color.White

        ' The thin bar is attached to the grid in PBLista_Click; here it is only shown or hidden
        ' by the same 16-row limit.
        If (DGVLojas.RowCount > 16) Then
            VScrollBarL.Visible = True
        Else
            VScrollBarL.Visible = False
        End If

        CleanEmpresas()

        ClsCores.CorFundo_Branco(TxtCodigo)
        ClsCores.CorFundo_Branco(TxtNomeLoja)
        ClsCores.CorFundo_Branco(TxtAno)
        ClsCores.CorFundo_Branco(TxtLocalizacao)
        ClsCores.CorFundo_Branco(TxtArmazem)
        ClsCores.CorFundo_Branco(TxtIp)
        ClsCores.CorFundo_Branco(TxtResponsavel)
        ClsCores.CorFundo_Branco(TxtTelefone)
        ClsCores.CorFundo_Branco(TxtEmail)


        ' This uses the same 30-pixel row height as the list view.
        For i As Integer = 0 To DGVLojas.Rows.Count - 1
            Dim Row As DataGridViewRow = DGVLojas.Rows(i)
            Row.Height = 30
        Next

        ' No row stays selected, so nothing in the grid appears to belong to the blank form.
        DGVLojas.ClearSelection()

        PictureBox3.Visible = True
    End Sub

    '#########################################################################################################
    '##############                            ELIMINAR EMPRESA                     ##########################
    '#########################################################################################################
    Private Sub PBDelEmp1_Click(sender As Object, e As EventArgs) Handles PBDelEmp1.Click
        ' Each delete icon passes the grid plus the code and name labels of its tile.
        Delete_Empresas(DGVLojas, LblCodEmpresa1.Text, LblNomeEmpresa.Text)
    End Sub
    Private Sub PBDelEmp2_Click(sender As Object, e As EventArgs) Handles PBDelEmp2.Click
        Delete_Empresas(DGVLojas, LblCodEmpresa2.Text, LblNomeEmpresa2.Text)
    End Sub
    Private Sub PBDelEmp3_Click(sender As Object, e As EventArgs) Handles PBDelEmp3.Click
        Delete_Empresas(DGVLojas, LblCodEmpresa3.Text, LblNomeEmpresa3.Text)
    End Sub
    Private Sub PBDelEmp4_Click(sender As Object, e As EventArgs) Handles PBDelEmp4.Click
        Delete_Empresas(DGVLojas, LblCodEmpresa4.Text, LblNomeEmpresa4.Text)
    End Sub
    Private Sub PBDelEmp5_Click(sender As Object, e As EventArgs) Handles PBDelEmp5.Click
        Delete_Empresas(DGVLojas, LblCodEmpresa5.Text, LblNomeEmpresa5.Text)
    End Sub
    Private Sub PBDelEmp6_Click(sender As Object, e As EventArgs) Handles PBDelEmp6.Click
        Delete_Empresas(DGVLojas, LblCodEmpresa6.Text, LblNomeEmpresa6.Text)
    End Sub
    Private Sub PBDelEmp7_Click(sender As Object, e As EventArgs) Handles PBDelEmp7.Click
        Delete_Empresas(DGVLojas, LblCodEmpresa7.Text, LblNomeEmpresa7.Text)
    End Sub
    Private Sub PBDelEmp8_Click(sender As Object, e As EventArgs) Handles PBDelEmp8.Click
        Delete_Empresas(DGVLojas, LblCodEmpresa8.Text, LblNomeEmpresa8.Text)
    End Sub
    Private Sub PBDelEmp9_Click(sender As Object, e As EventArgs) Handles PBDelEmp9.Click
        Delete_Empresas(DGVLojas, LblCodEmpresa9.Text, LblNomeEmpresa9.Text)
    End Sub
    Private Sub PBDelEmp10_Click(sender As Object, e As EventArgs) Handles PBDelEmp10.Click
        Delete_Empresas(DGVLojas, LblCodEmpresa10.Text, LblNomeEmpresa10.Text)
    End Sub
    Private Sub PBDelEmp11_Click(sender As Object, e As EventArgs) Handles PBDelEmp11.Click
        Delete_Empresas(DGVLojas, LblCodEmpresa11.Text, LblNomeEmpresa11.Text)
    End Sub
    Private Sub PBDelEmp12_Click(sender As Object, e As EventArgs) Handles PBDelEmp12.Click
        Delete_Empresas(DGVLojas, LblCodEmpresa12.Text, LblNomeEmpresa12.Text)
    End Sub
    Private Sub PBDelEmp13_Click(sender As Object, e As EventArgs) Handles PBDelEmp13.Click
        Delete_Empresas(DGVLojas, LblCodEmpresa13.Text, LblNomeEmpresa13.Text)
    End Sub
    Private Sub PBDelEmp14_Click(sender As Object, e As EventArgs) Handles PBDelEmp14.Click
        Delete_Empresas(DGVLojas, LblCodEmpresa14.Text, LblNomeEmpresa14.Text)
    End Sub
    Private Sub PBDelEmp15_Click(sender As Object, e As EventArgs) Handles PBDelEmp15.Click
        Delete_Empresas(DGVLojas, LblCodEmpresa15.Text, LblNomeEmpresa15.Text)
    End Sub
    Private Sub PBDelEmp16_Click(sender As Object, e As EventArgs) Handles PBDelEmp16.Click
        Delete_Empresas(DGVLojas, LblCodEmpresa16.Text, LblNomeEmpresa16.Text)
    End Sub
    Private Sub PBDelEmp17_Click(sender As Object, e As EventArgs) Handles PBDelEmp17.Click
        Delete_Empresas(DGVLojas, LblCodEmpresa17.Text, LblNomeEmpresa17.Text)
    End Sub
    Private Sub PBDelEmp18_Click(sender As Object, e As EventArgs) Handles PBDelEmp18.Click
        Delete_Empresas(DGVLojas, LblCodEmpresa18.Text, LblNomeEmpresa18.Text)
    End Sub

End Class
