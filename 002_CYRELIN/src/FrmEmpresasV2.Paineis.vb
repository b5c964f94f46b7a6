Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Threading
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

Partial Public Class FrmEmpresasV2
    Inherits System.Windows.Forms.Form

    Private WithEvents PnlEsqDir2 As Panel
    Private WithEvents PnlEsqDir As Panel
    Public WithEvents PBAllEmpresas As PictureBox
    Public WithEvents PictureBox1 As PictureBox


#Region "Botões"

    Private Sub ValueChanged(sender As Object, e As EventArgs) Handles TxtCodigo.ModifiedChanged, TxtDescricao.ModifiedChanged
        VerificaAlteracoes(CType(sender, Control))
    End Sub

    ''' <summary>
    ''' Puts the form into its edit look: red header, Save and Cancel shown, fields white, and the
    ''' second set of border shapes in place of the first.
    ''' </summary>
    Private Sub VerificaAlteracoes(ctl As Control)
        ' The header is renamed only on the first change, while Save is still hidden; later
        ' changes keep whatever header text is already there.
        If RSGravar.Visible = False Then
            LblEmpresasEsq.Text = traducoes("Editar") + " " + traducoes("Empresa")
        End If
        CorFundo_Vermelho(LblEmpresasEsq)
        CorFundo_Vermelho(PnlSuperiorFamilia)
        RSGravar.Visible = True
        PBGrava.Visible = True
        LblGravar.Visible = True
        CorFundo_Branco(TxtCodigo)
        CorFundo_Branco(TxtDescricao)
        CorFundo_Branco(CmbArtigos)
        CorFundo_Branco(CmbFamilias)

        RSCodigo.Visible = False
        RSDescricao.Visible = False
        RSCMBArtigos.Visible = False
        RSCMBFamilias.Visible = False

        RSCodigo2.Visible = True
        RSDescricao2.Visible = True
        RSCMBArtigos2.Visible = True
        RSCMBFamilias2.Visible = True

        'Botão Cancelar
        RSCancelar.Visible = True
        PictureBox1.Visible = True
        PBCancela.Visible = True
        LblCancela.Visible = True

        PictureBox1.Visible = True
        PBAllEmpresas.Visible = True
        CorTextos_Preto(LblCancela)

        ' LblCancela was made visible just above, so in practice the header text alone decides
        ' BCancelar.
        If LblCancela.Visible = True And LblEmpresasEsq.Text = traducoes("Editar") + " " + traducoes("Empresa") Then
            BCancelar = True

        Else
            BCancelar = False


        End If

    End Sub

    ''' <summary>
    ''' Opens the article list first; the edit look is applied only when the header is not "Nova
    ''' Empresa", so a company being created keeps its header.
    ''' </summary>
    Private Sub PBMostrarArt_Click(sender As Object, e As EventArgs) Handles PBMostrarArt.Click
        CmbArtigos.DroppedDown = True
        If LblEmpresasEsq.Text <> traducoes("Nova Empresa") Then
            LblEmpresasEsq.Text = traducoes("Editar") + " " + traducoes("Empresa")
            CorFundo_Vermelho(LblEmpresasEsq)
            CorFundo_Vermelho(PnlSuperiorFamilia)
            RSGravar.Visible = True
            PBGrava.Visible = True
            LblGravar.Visible = True
            CorFundo_Branco(TxtCodigo)
            CorFundo_Branco(TxtDescricao)
            CorFundo_Branco(CmbArtigos)
            CorFundo_Branco(CmbFamilias)

            RSCodigo.Visible = False
            RSDescricao.Visible = False
            RSCMBArtigos.Visible = False
            RSCMBFamilias.Visible = False

            RSCodigo2.Visible = True
            RSDescricao2.Visible = True
            RSCMBArtigos2.Visible = True
            RSCMBFamilias2.Visible = True
            CmbArtigos.Enabled = True
            CmbFamilias.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same as PBMostrarArt_Click but for the family list.
    ''' </summary>
    Private Sub PBMostrarFam_Click(sender As Object, e As EventArgs) Handles PBMostrarFam.Click
        CmbFamilias.DroppedDown = True
        If LblEmpresasEsq.Text <> traducoes("Nova Empresa") Then
            LblEmpresasEsq.Text = traducoes("Editar") + " " + traducoes("Empresa")
            CorFundo_Vermelho(LblEmpresasEsq)
            CorFundo_Vermelho(PnlSuperiorFamilia)
            RSGravar.Visible = True
            PBGrava.Visible = True
            LblGravar.Visible = True
            CorFundo_Branco(TxtCodigo)
            CorFundo_Branco(TxtDescricao)
            CorFundo_Branco(CmbArtigos)
            CorFundo_Branco(CmbFamilias)

            RSCodigo.Visible = False
            RSDescricao.Visible = False
            RSCMBArtigos.Visible = False
            RSCMBFamilias.Visible = False

            RSCodigo2.Visible = True
            RSDescricao2.Visible = True
            RSCMBArtigos2.Visible = True
            RSCMBFamilias2.Visible = True
            CmbArtigos.Enabled = True
            CmbFamilias.Enabled = True


        End If
    End Sub

    ''' <summary>
    ''' Closes this form, then shows a new organisation view in the main window's PnlGlobal and
    ''' resets the side menu to its unselected look, with Home highlighted.
    ''' </summary>
    Private Sub LblCancelar_Click(sender As Object, e As EventArgs) Handles LblCancelar.Click
        Me.Close()
        If FormIsOpen(Application.OpenForms, GetType(FrmOrganigramaV3)) = True Then
            ' TopLevel must be False before a Form can be added to another control's Controls
            ' collection; a top-level form there raises an exception.
            Dim pCon As New FrmOrganigramaV3 With {
                .TopLevel = False,
                .AutoSize = True
            }
            pCon.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(pCon)
            pCon.Show()
        Else
            Dim pCon As New FrmOrganigramaV3 With {
            .TopLevel = False,
            .AutoSize = True
        }
            pCon.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(pCon)
            pCon.Show()
        End If
        FrmPrincipalV2.PnlGlobal.Select()

        'Botoes
        FrmPrincipalV2.BtnArtigos.BackgroundImage = My.Resources.artigos_menu_color_50x50
        FrmPrincipalV2.BtnFamilias.BackgroundImage = My.Resources.familia_menu_color_50x50
        FrmPrincipalV2.BtnLojas.BackgroundImage = My.Resources.loja_menu_color_50x50
        FrmPrincipalV2.BtnUnidades.BackgroundImage = My.Resources.unidades_menu_color_50x50
        FrmPrincipalV2.BtnTaxas.BackgroundImage = My.Resources.taxa_menu_color_50x50
        FrmPrincipalV2.BtnVisualizacao.BackgroundImage = My.Resources.visualizacao_menu_color
        FrmPrincipalV2.BtnUtilizadores.BackgroundImage = My.Resources.utilizadores_menu_color_50x50
        ' Every side menu button goes back to its colour icon, grey background and white text, so
        ' no section stays marked as selected.
        CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnArtigos)
        CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnFamilias)
        CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnLojas)
        CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnUnidades)
        CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnTaxas)
        CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnVisualizacao)
        CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnUtilizadores)
        CorTextos_Branco(FrmPrincipalV2.BtnArtigos)
        CorTextos_Branco(FrmPrincipalV2.BtnFamilias)
        CorTextos_Branco(FrmPrincipalV2.BtnLojas)
        CorTextos_Branco(FrmPrincipalV2.BtnUnidades)
        CorTextos_Branco(FrmPrincipalV2.BtnTaxas)
        CorTextos_Branco(FrmPrincipalV2.BtnVisualizacao)
        CorTextos_Branco(FrmPrincipalV2.BtnUtilizadores)

        FrmPrincipalV2.PBEmpresa.BackgroundImage = My.Resources.empresa_16x16
        CorFundo_Cinza(FrmPrincipalV2.PBEmpresa)
        CorFundo_Cinza(FrmPrincipalV2.PBAllEmpresas)
        CorTextos_Preto(FrmPrincipalV2.LblNEmpr)
        CorFundo_Cinza(FrmPrincipalV2.LblNEmpr)

        FrmPrincipalV2.PBHome.Image = My.Resources.home_white
        CorFundo_Vermelho(FrmPrincipalV2.PBHome)

    End Sub

#End Region

#Region "Paineis Direita-Esquerda"

    ''' <summary>
    ''' Switches to grid view, stores the choice in the Cinterno setting, and reloads the companies
    ''' form in PnlGlobal.
    ''' </summary>
    Private Sub PBLista_Click(sender As Object, e As EventArgs) Handles PBLista.Click
        My.Settings.Cinterno = True
        My.Settings.Save()

        PBLista.Visible = False
        PBListaRed.Visible = True
        PBGrelha.Visible = True
        PBGrelhaRed.Visible = False
        PnlEmpresas.Visible = False
        LblCCodigo.Visible = True
        LBLCDescricao.Visible = True
        PBDelete.Visible = True
        RectangleShape7.Visible = True

        PictureBox2.Visible = True
        TxtProcurar.Visible = True
        PBApagarPesquisa.Visible = True
        ' -100 is the first card page; the timers only move from the exact positions -100, -1100
        ' and -2100, so the panel must be reset to one of them.
        pnlPrincipal.Location = New System.Drawing.Point(-100, 0)

        PictureBoxDireita.Visible = False
        PictureBoxEsquerda.Visible = False

        PBBarra.Visible = True
        PnlEsqDir.Visible = False
        PnlEsqDir2.Visible = False
        '---------------------------------
        DGVEmpresas.ClearSelection()
        ' Setting CurrentCell on an empty grid raises an error; error 5 resumes at the next
        ' statement and the rest runs, while any other error ends the Sub quietly at L1.
        On Error GoTo L1
        DGVEmpresas.CurrentCell = DGVEmpresas.Rows(0).Cells(0)
L0:

        DGVEmpresas.Rows(0).Selected = True
        RectangleShape7.Visible = True
        LblContador.Visible = True

        ' Fixed 30 px rows; AllowUserToResizeRows = False below stops the user changing them.
        For j = 0 To DGVEmpresas.Rows.Count - 1
            With DGVEmpresas.Rows(j)
                .Height = 30
            End With
        Next

        DGVEmpresas.AllowUserToResizeRows = False
        PBLista.Visible = False
        PBListaRed.Visible = True
        PBGrelha.Visible = True
        PBGrelhaRed.Visible = False

        'Caso os registos na datagrid sejam maior que 16, apresentar o Scroll
        If DGVEmpresas.RowCount > 16 Then
            VScrollBar1.Width = 3
            VScrollBar1.Dock = DockStyle.Right
            VScrollBar1.Height = DGVEmpresas.Height
            DGVEmpresas.ScrollBars = ScrollBars.None
            DGVEmpresas.Controls.Add(Me.VScrollBar1)

        Else
            VScrollBar1.Visible = False
        End If

        'Fecha os formulários abertos em Panel Global
        Dim aForms As String() = {""}
        Dim i As Integer = 0
        For Each pChild In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve aForms(0 To i)
            aForms(i) = pChild.name
            i = i + 1
        Next

        ' With no children, i stays 0 and the removal loop is skipped; aForms then holds only its
        ' empty first entry.
        If i > 0 Then
            For i = LBound(aForms) To UBound(aForms)
                ' Find searches nested children too, but RemoveByKey only removes a direct child
                ' of PnlGlobal with that name.
                If FrmPrincipalV2.PnlGlobal.Controls.Find(aForms(i), True).Length > 0 Then
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(aForms(i))
                End If
            Next
        End If

        'Abre o Formulário de Empresas em Panel Global
        If FormIsOpen(Application.OpenForms, GetType(FrmEmpresasV2)) = True Then
            Dim child As New FrmEmpresasV2 With {
                .TopLevel = False,
                .AutoSize = True
            }
            child.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(child)
            child.Show()
        Else
            Dim child As New FrmEmpresasV2 With {
                .TopLevel = False,
                .AutoSize = True
            }
            child.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(child)
            child.Show()

        End If

        Exit Sub
' L1 is reached only through the On Error handler above; the Exit Sub keeps normal flow from
' falling into it.
L1:     If Err.Number = 5 Then Resume Next
    End Sub

    ''' <summary>
    ''' Slides the card panel one page left: -100 to -1100 to -2100, in steps of 200 px (five steps
    ''' per 1000 px page). The Do Until loops test for exact equality, so the step must divide 1000
    ''' evenly.
    ''' </summary>
    Private Sub TimerDireita_Tick(sender As Object, e As EventArgs) Handles TimerDireita.Tick
        If pnlPrincipal.Left = -100 Then
            Do Until pnlPrincipal.Left = -1100
                pnlPrincipal.Left = pnlPrincipal.Left - 200
                ' The loop blocks the UI thread, so Refresh forces each step to paint; without it
                ' only the final position would be drawn.
                Thread.Sleep(2)
                Me.Refresh()
            Loop
            ' On the second page the right arrow stays only if Count is above 12, meaning cards
            ' exist past the second page's slots.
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
                    Thread.Sleep(2)
                    Me.Refresh()
                Loop
                ' On the last page the arrow depends on Count being above 18.
                If Count > 18 Then
                    PictureBoxDireita.Visible = True
                Else
                    PictureBoxDireita.Visible = False
                End If
                TimerDireita.Stop()
            Else
                ' Any other Left value makes this tick a no-op.
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reverse of TimerDireita_Tick: -1100 back to -100, or -2100 back to -1100, 200 px per step.
    ''' </summary>
    Private Sub TimerEsquerda_Tick(sender As Object, e As EventArgs) Handles TimerEsquerda.Tick
        If pnlPrincipal.Left = -1100 Then
            Do Until pnlPrincipal.Left = -100
                pnlPrincipal.Left = pnlPrincipal.Left + 200
                Thread.Sleep(2)
                Me.Refresh()
            Loop
            ' Back on the first page there is nothing further left, so only the right arrow is
            ' shown.
            PictureBoxEsquerda.Visible = False
            PictureBoxDireita.Visible = True
            PictureBoxDireita.Focus()
            TimerEsquerda.Stop()
        Else
            If pnlPrincipal.Left = -2100 Then
                Do Until pnlPrincipal.Left = -1100
                    pnlPrincipal.Left = pnlPrincipal.Left + 200
                    Thread.Sleep(2)
                    Me.Refresh()
                Loop
                PictureBoxDireita.Visible = True
                TimerEsquerda.Stop()
            Else
                Exit Sub
            End If
        End If

    End Sub

    ''' <summary>
    ''' Drops the edit look before paging: header back to "Empresas", fields WhiteSmoke, white save
    ''' icon. The slide itself runs in TimerEsquerda.
    ''' </summary>
    Private Sub PictureBoxEsquerda_Click(sender As Object, e As EventArgs) Handles PictureBoxEsquerda.Click


        CorTextos_Vermelho(LblNovo)
        CorTextos_Vermelho(LblNome)
        CorTextos_Preto(LblGravar)
        CorTextos_PretoMAX(LblCancelar)
        CorTextos_PretoMAX(LblEnviar)
        CorTextos_PretoMAX(LblReceber)
        CorTextos_PretoMAX(LblIndicacao)


        LblEmpresasEsq.BackColor = Color.Silver
        CorFundo_Vermelho(PnlSuperiorFamilia)
        CorTextos_Branco(LblEmpresasEsq)

        TxtCodigo.BackColor = Color.WhiteSmoke
        TxtDescricao.BackColor = Color.WhiteSmoke
        CmbArtigos.BackColor = Color.WhiteSmoke
        CmbFamilias.BackColor = Color.WhiteSmoke

        RSCodigo.Visible = True
        RSDescricao.Visible = True
        RSCMBArtigos.Visible = True
        RSCMBFamilias.Visible = True
        LblEmpresasEsq.Text = traducoes("Empresas")

        RSCodigo2.Visible = True
        RSDescricao2.Visible = True
        RSCMBArtigos2.Visible = True
        RSCMBFamilias2.Visible = True

        PBGravarVermelho.Visible = False
        PBGravarBranco.Visible = True
        CorTextos_Preto(LblNovo)
        CorFundo_Branco(LblNovo)

        TimerEsquerda.Start()

    End Sub

    ''' <summary>
    ''' Same reset as PictureBoxEsquerda_Click, then pages right through TimerDireita.
    ''' </summary>
    Private Sub PictureBoxDireita_Click(sender As Object, e As EventArgs) Handles PictureBoxDireita.Click


        CorTextos_Vermelho(LblNovo)
        CorTextos_Vermelho(LblNome)
        CorTextos_Preto(LblGravar)
        CorTextos_PretoMAX(LblCancelar)
        CorTextos_PretoMAX(LblEnviar)
        CorTextos_PretoMAX(LblReceber)
        CorTextos_PretoMAX(LblIndicacao)


        LblEmpresasEsq.BackColor = Color.Silver
        CorFundo_Vermelho(PnlSuperiorFamilia)
        CorTextos_Branco(LblEmpresasEsq)

        TxtCodigo.BackColor = Color.WhiteSmoke
        TxtDescricao.BackColor = Color.WhiteSmoke
        CmbArtigos.BackColor = Color.WhiteSmoke
        CmbFamilias.BackColor = Color.WhiteSmoke

        RSCodigo.Visible = True
        RSDescricao.Visible = True
        RSCMBArtigos.Visible = True
        RSCMBFamilias.Visible = True
        LblEmpresasEsq.Text = traducoes("Empresas")

        RSCodigo2.Visible = True
        RSDescricao2.Visible = True
        RSCMBArtigos2.Visible = True
        RSCMBFamilias2.Visible = True

        PBGravarVermelho.Visible = False
        PBGravarBranco.Visible = True
        CorTextos_Preto(LblNovo)
        CorFundo_Branco(LblNovo)

        TimerDireita.Start()

    End Sub

#End Region

#Region "Click Paineis"

    ''' <summary>
    ''' Each card passes its code label's text to Click_Empresas together with the grid, so the
    ''' label must hold the company code that the grid row is matched on.
    ''' </summary>
    Private Sub PnlEmp1_Click(sender As Object, e As EventArgs) Handles PnlEmp1.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa", LblCodEmpresa1.Text)

    End Sub

    Private Sub PnlEmp2_Click(sender As Object, e As EventArgs) Handles PnlEmp2.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa2", LblCodEmpresa2.Text)
    End Sub

    Private Sub PnlEmp3_Click(sender As Object, e As EventArgs) Handles PnlEmp3.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa3", LblCodEmpresa3.Text)
    End Sub

    Private Sub PnlEmp4_Click(sender As Object, e As EventArgs) Handles PnlEmp4.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa4", LblCodEmpresa4.Text)
    End Sub

    Private Sub PnlEmp5_Click(sender As Object, e As EventArgs) Handles PnlEmp5.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa5", LblCodEmpresa5.Text)
    End Sub

    Private Sub PnlEmp6_Click(sender As Object, e As EventArgs) Handles PnlEmp6.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa6", LblCodEmpresa6.Text)
    End Sub

    Private Sub PnlEmp7_Click(sender As Object, e As EventArgs) Handles PnlEmp7.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa7", LblCodEmpresa7.Text)
    End Sub

    Private Sub PnlEmp8_Click(sender As Object, e As EventArgs) Handles PnlEmp8.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa8", LblCodEmpresa8.Text)
    End Sub

    Private Sub PnlEmp9_Click(sender As Object, e As EventArgs) Handles PnlEmp9.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa9", LblCodEmpresa9.Text)
    End Sub

    Private Sub PnlEmp10_Click(sender As Object, e As EventArgs) Handles PnlEmp10.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa10", LblCodEmpresa10.Text)
    End Sub

    Private Sub PnlEmp11_Click(sender As Object, e As EventArgs) Handles PnlEmp11.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa11", LblCodEmpresa11.Text)
    End Sub

    Private Sub PnlEmp12_Click(sender As Object, e As EventArgs) Handles PnlEmp12.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa12", LblCodEmpresa12.Text)
    End Sub

    Private Sub PnlEmp13_Click(sender As Object, e As EventArgs) Handles PnlEmp13.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa13", LblCodEmpresa13.Text)
    End Sub

    Private Sub PnlEmp14_Click(sender As Object, e As EventArgs) Handles PnlEmp14.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa14", LblCodEmpresa14.Text)
    End Sub

    Private Sub PnlEmp15_Click(sender As Object, e As EventArgs) Handles PnlEmp15.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa15", LblCodEmpresa15.Text)
    End Sub

    Private Sub PnlEmp16_Click(sender As Object, e As EventArgs) Handles PnlEmp16.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa16", LblCodEmpresa16.Text)
    End Sub

    Private Sub PnlEmp17_Click(sender As Object, e As EventArgs) Handles PnlEmp17.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa17", LblCodEmpresa17.Text)
    End Sub

    Private Sub PnlEmp18_Click(sender As Object, e As EventArgs) Handles PnlEmp18.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa18", LblCodEmpresa18.Text)
    End Sub

#End Region

End Class
