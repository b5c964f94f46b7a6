Partial Public Class FrmPrincipalV2
    Inherits System.Windows.Forms.Form

    Private Sub PBMin_MouseHover(sender As Object, e As EventArgs)

        ' ControlCollection.Remove does nothing when the panel is not currently a child, so each
        ' panel can be removed without checking first.
        PnlGlobal.Controls.Remove(PnlArtigosV2)
        PnlGlobal.Controls.Remove(PnlFamiliasV2)
        PnlGlobal.Controls.Remove(PnlLojasV2)
        PnlGlobal.Controls.Remove(PnlUnidadesV2)
        PnlGlobal.Controls.Remove(PnlTaxasV2)
        PnlGlobal.Controls.Remove(PnlVisualizacaoV2)
        PnlGlobal.Controls.Remove(PnlImportacaoArtigosV2)
        PnlGlobal.Controls.Remove(PnlUtilizadoresV2)
        PnlGlobal.Controls.Remove(PnlOutrosV2)


    End Sub
    Private Sub PBMax_MouseHover(sender As Object, e As EventArgs) Handles PBMax.MouseHover

        PnlGlobal.Controls.Remove(PnlArtigosV2)
        PnlGlobal.Controls.Remove(PnlFamiliasV2)
        PnlGlobal.Controls.Remove(PnlLojasV2)
        PnlGlobal.Controls.Remove(PnlUnidadesV2)
        PnlGlobal.Controls.Remove(PnlTaxasV2)
        PnlGlobal.Controls.Remove(PnlVisualizacaoV2)
        PnlGlobal.Controls.Remove(PnlImportacaoArtigosV2)
        PnlGlobal.Controls.Remove(PnlUtilizadoresV2)
        PnlGlobal.Controls.Remove(PnlOutrosV2)
    End Sub
    Private Sub BtnDepartamentos_Click(sender As Object, e As EventArgs) Handles BtnDepartamentos.Click

        ' FrmPrincipal here refers to the default instance of that form.
        FrmPrincipal.Close()
        CEmpresas()

        'Fecha os forms no panel do lado direito (painel global)
        Dim formcontrols As String() = {""}
        ' The names are collected first and the controls are removed in a second loop, because
        ' removing from PnlGlobal.Controls inside the For Each would change the collection while
        ' it is being enumerated. Each name gets its own slot, so three child controls give
        ' formcontrols indices 0 to 2.
        Dim i As Integer
        For Each ct In PnlGlobal.Controls
            ReDim Preserve formcontrols(i)
            formcontrols(i) = ct.name
            i += 1
        Next
        ' When PnlGlobal has no children, i stays 0 and the array still holds only its initial
        ' element, so the removal loop is skipped.
        If i > 0 Then
            For j As Integer = LBound(formcontrols) To UBound(formcontrols)
                ' Find searches nested children too, but RemoveByKey acts only on direct children
                ' of PnlGlobal. When two children share a name, each RemoveByKey takes out the
                ' first match, and the name appears twice in the array, so both are removed.
                If PnlGlobal.Controls.Find(formcontrols(j), True).Length > 0 Then
                    Dim ctl As Control = PnlGlobal.Controls(formcontrols(j))
                    PnlGlobal.Controls.RemoveByKey(formcontrols(j))
                    ' An import screen is kept: its automatic import runs on after it leaves the panel.
                    If TypeOf ctl Is Form AndAlso Not TypeOf ctl Is FrmImportarArtigos Then ctl.Dispose()
                End If
            Next
        End If

        'verifica se o formulário está aberto
        If FormIsOpen(Application.OpenForms, GetType(FrmDepartamentosV2)) Then
            ' TopLevel must be False before the form is added to PnlGlobal.Controls, because
            ' Windows Forms rejects a top-level control as a child. A non-top-level form stays
            ' invisible until Show is called.
            Dim FrmDepartamento As New FrmDepartamentosV2 With {.TopLevel = False, .AutoSize = True}
            FrmDepartamento.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(FrmDepartamento)
            FrmDepartamento.Show()

        Else
            Dim FrmDepartamento As New FrmDepartamentosV2 With {.TopLevel = False, .AutoSize = True}
            FrmDepartamento.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(FrmDepartamento)
            FrmDepartamento.Show()
        End If
        ' Resets every other side menu button to the grey unselected look before the departments
        ' entry is highlighted.
        CorTextos_CinzaMenuLateral(BtnArtigos) : CorFundo_CinzaMenuLateral(BtnArtigos)
        CorTextos_CinzaMenuLateral(BtnFamilias) : CorFundo_CinzaMenuLateral(BtnFamilias)
        CorTextos_CinzaMenuLateral(BtnLojas) : CorFundo_CinzaMenuLateral(BtnLojas)
        CorTextos_Branco(BtnDepartamentos)
        CorTextos_Branco(BtnDepartamentosV2)
        CorFundo_PretoMAX(BtnDepartamentos)
        CorFundo_PretoMAX(PnlDepartamentosV2)
        CorTextos_CinzaMenuLateral(BtnUnidades) : CorFundo_CinzaMenuLateral(BtnUnidades)
        CorTextos_CinzaMenuLateral(BtnTaxas) : CorFundo_CinzaMenuLateral(BtnTaxas)
        CorTextos_CinzaMenuLateral(BtnVisualizacao) : CorFundo_CinzaMenuLateral(BtnVisualizacao)
        CorTextos_CinzaMenuLateral(BtnImportacaoArtigos) : CorFundo_CinzaMenuLateral(BtnImportacaoArtigos)
        CorTextos_CinzaMenuLateral(BtnUtilizadores) : CorFundo_CinzaMenuLateral(BtnUtilizadores)
        CorTextos_CinzaMenuLateral(BtnOutros) : CorFundo_CinzaMenuLateral(BtnOutros)

        BtnArtigos.BackgroundImage = My.Resources.artigos_menu_color_50x50
        BtnFamilias.BackgroundImage = My.Resources.familia_menu_color_50x50
        BtnLojas.BackgroundImage = My.Resources.loja_menu_color_50x50
        BtnDepartamentos.BackgroundImage = My.Resources.departamento_menu_branco_50x50
        ' This call comes after CorFundo_PretoMAX on the same button.
        CorFundo_Vermelho(BtnDepartamentos)
        CorTextos_Branco(BtnDepartamentos)
        BtnUnidades.BackgroundImage = My.Resources.unidades_menu_color_50x50
        BtnTaxas.BackgroundImage = My.Resources.taxa_menu_color_50x50
        BtnVisualizacao.BackgroundImage = My.Resources.visualizacao_menu_color
        BtnImportacaoArtigos.BackgroundImage = My.Resources.importar_menu_color
        BtnUtilizadores.BackgroundImage = My.Resources.utilizadores_menu_color_50x50
        BtnOutros.BackgroundImage = My.Resources.outros_menu_color


        ' These are the text entries of the expanded submenu, and they are reset to grey to match
        ' their main buttons.
        CorTextos_CinzaMenuLateral(BtnArtigosV2)
        CorTextos_CinzaMenuLateral(BtnFamiliasV2)
        CorTextos_CinzaMenuLateral(BtnLojasV2)
        CorTextos_CinzaMenuLateral(BtnUnidadesV2)
        CorTextos_CinzaMenuLateral(BtnTaxasV2)
        CorTextos_CinzaMenuLateral(BtnVisualizacaoV2)
        CorTextos_CinzaMenuLateral(BtnImportacaoArtigosV2)
        CorTextos_CinzaMenuLateral(BtnUtilizadoresV2)

        FrmPrincipal.Close()

    End Sub
    Private Sub PBEmpresa_Click(sender As Object, e As EventArgs) Handles PBEmpresa.Click

        FrmPrincipal.Close()
        CEmpresas()
        ' Cinterno is set to False and saved before the companies screen opens, so the value
        ' persists across runs.
        My.Settings.Cinterno = False
        My.Settings.Save()

        'Fecha os forms no panel do lado direito (painel global)
        Dim formcontrols As String() = {""}
        Dim i As Integer
        For Each ct In PnlGlobal.Controls
            ReDim Preserve formcontrols(i)
            formcontrols(i) = ct.name
            i += 1
        Next
        If i > 0 Then
            For j As Integer = LBound(formcontrols) To UBound(formcontrols)
                If PnlGlobal.Controls.Find(formcontrols(j), True).Length > 0 Then
                    Dim ctl As Control = PnlGlobal.Controls(formcontrols(j))
                    PnlGlobal.Controls.RemoveByKey(formcontrols(j))
                    If TypeOf ctl Is Form AndAlso Not TypeOf ctl Is FrmImportarArtigos Then ctl.Dispose()
                End If
            Next
        End If

        If FormIsOpen(Application.OpenForms, GetType(FrmEmpresasV2)) Then
            Dim FrmEmpresa As New FrmEmpresasV2 With {.TopLevel = False, .AutoSize = True}
            FrmEmpresa.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(FrmEmpresa)
            FrmEmpresa.Show()

        Else
            Dim FrmEmpresa As New FrmEmpresasV2 With {.TopLevel = False, .AutoSize = True}
            FrmEmpresa.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(FrmEmpresa)
            FrmEmpresa.Show()
        End If
        ' No side menu entry is selected while the companies screen is open, so all of them,
        ' including departments, are reset to grey.
        CorTextos_CinzaMenuLateral(BtnArtigos) : CorFundo_CinzaMenuLateral(BtnArtigos)
        CorTextos_CinzaMenuLateral(BtnFamilias) : CorFundo_CinzaMenuLateral(BtnFamilias)
        CorTextos_CinzaMenuLateral(BtnLojas) : CorFundo_CinzaMenuLateral(BtnLojas)
        CorTextos_CinzaMenuLateral(BtnDepartamentos) : CorFundo_CinzaMenuLateral(BtnDepartamentos)
        CorTextos_CinzaMenuLateral(BtnUnidades) : CorFundo_CinzaMenuLateral(BtnUnidades)
        CorTextos_CinzaMenuLateral(BtnTaxas) : CorFundo_CinzaMenuLateral(BtnTaxas)
        CorTextos_CinzaMenuLateral(BtnVisualizacao) : CorFundo_CinzaMenuLateral(BtnVisualizacao)
        CorTextos_CinzaMenuLateral(BtnImportacaoArtigos) : CorFundo_CinzaMenuLateral(BtnImportacaoArtigos)
        CorTextos_CinzaMenuLateral(BtnUtilizadores) : CorFundo_CinzaMenuLateral(BtnUtilizadores)
        CorTextos_CinzaMenuLateral(BtnOutros) : CorFundo_CinzaMenuLateral(BtnOutros)

        BtnArtigos.BackgroundImage = My.Resources.artigos_menu_color_50x50
        BtnFamilias.BackgroundImage = My.Resources.familia_menu_color_50x50
        BtnLojas.BackgroundImage = My.Resources.loja_menu_color_50x50
        BtnDepartamentos.BackgroundImage = My.Resources.departamento_menu_color_50x50
        BtnUnidades.BackgroundImage = My.Resources.unidades_menu_color_50x50
        BtnTaxas.BackgroundImage = My.Resources.taxa_menu_color_50x50
        BtnVisualizacao.BackgroundImage = My.Resources.visualizacao_menu_color
        BtnImportacaoArtigos.BackgroundImage = My.Resources.importar_menu_color
        BtnUtilizadores.BackgroundImage = My.Resources.utilizadores_menu_color_50x50
        BtnOutros.BackgroundImage = My.Resources.outros_menu_color


        CorTextos_CinzaMenuLateral(BtnArtigosV2)
        CorTextos_CinzaMenuLateral(BtnFamiliasV2)
        CorTextos_CinzaMenuLateral(BtnLojasV2)
        CorTextos_CinzaMenuLateral(BtnDepartamentosV2)
        CorTextos_CinzaMenuLateral(BtnUnidadesV2)
        CorTextos_CinzaMenuLateral(BtnTaxasV2)
        CorTextos_CinzaMenuLateral(BtnVisualizacaoV2)
        CorTextos_CinzaMenuLateral(BtnImportacaoArtigosV2)
        CorTextos_CinzaMenuLateral(BtnUtilizadoresV2)

        ' The company picture, the all-companies icon and the company label are highlighted
        ' together as one selected area. Home and config are shown in their unselected dark form.
        PBEmpresa.BackgroundImage = My.Resources.empresa_16x16_Branco
        CorFundo_Vermelho(PBEmpresa)
        CorFundo_Vermelho(PBAllEmpresas)
        CorTextos_Branco(LblNEmpr)
        CorFundo_Vermelho(LblNEmpr)
        PBHome.Image = My.Resources.home_dark
        CorFundo_Cinza(PBHome)
        PBConfig.Image = My.Resources.Config_dark
        CorFundo_Cinza(PBConfig)


        FrmPrincipal.Close()

    End Sub
    Private Sub PBLogoTexto_Click(sender As Object, e As EventArgs) Handles PBLogoTexto.Click

        'Esconder o retangulo de adição de lojas
        FrmOrganigramaV3.RSAddLoja.Visible = False
        FrmOrganigramaV3.LblAddLoja.Visible = False
        FrmOrganigramaV3.PBExisteLoja.Visible = False
        FrmOrganigramaV3.PBNExisteLoja.Visible = False
        LblNEmpr.Visible = False
        PBEmpresa.Visible = False
        FrmOrganigramaV3.RSAddLoja.Visible = False
        LblNEmpr.Visible = False
        LblUserName.Visible = False
        LblBemVindo.Visible = False
        PBFoto.Visible = False
        Application.DoEvents()
        ' The loop stops only when the width lands exactly on 60, so the starting width must be 60
        ' plus a multiple of 60. For example, 240 goes to 180, 120, then 60 in three steps.
        ' PnlGlobal grows by the same 60 each step to keep the two panels side by side.
        Do Until PnlEsquerdo.Width = 60
            ' DoEvents lets the form repaint between steps, so the menu visibly slides shut
            ' instead of jumping to its final width.
            Application.DoEvents()

            PnlEsquerdo.Width = PnlEsquerdo.Width - 60
            PnlGlobal.Width = PnlGlobal.Width + 60

            Application.DoEvents()
        Loop
        Application.DoEvents()
        PBMax.Visible = True
        LblUserName.Visible = True
        LblBemVindo.Visible = True
        PBFoto.Visible = True
        PBLogo.Visible = True
        PBLogoTexto.Visible = False
        ' Moves the photo inside the 60 pixel collapsed panel.
        PBFoto.Left = 10


        'fazer reduzir menu lateral
        BtnArtigos.Width = 60 : BtnArtigos.Height = 50
        BtnFamilias.Width = 60 : BtnFamilias.Height = 50
        BtnLojas.Width = 60 : BtnLojas.Height = 50
        BtnDepartamentos.Width = 60 : BtnDepartamentos.Height = 50

        BtnUnidades.Width = 60 : BtnUnidades.Height = 50
        BtnTaxas.Width = 60 : BtnTaxas.Height = 50
        BtnVisualizacao.Width = 60 : BtnVisualizacao.Height = 50
        BtnImportacaoArtigos.Width = 60 : BtnImportacaoArtigos.Height = 50
        BtnUtilizadores.Width = 60 : BtnUtilizadores.Height = 50
        BtnOutros.Width = 60 : BtnOutros.Height = 50

        'Tirar o texto do botão
        BtnArtigos.ImageAlign = ContentAlignment.MiddleLeft
        BtnFamilias.ImageAlign = ContentAlignment.MiddleLeft
        BtnLojas.ImageAlign = ContentAlignment.MiddleLeft
        BtnDepartamentos.ImageAlign = ContentAlignment.MiddleLeft

        BtnUnidades.ImageAlign = ContentAlignment.MiddleLeft
        BtnTaxas.ImageAlign = ContentAlignment.MiddleLeft
        BtnVisualizacao.ImageAlign = ContentAlignment.MiddleLeft
        BtnImportacaoArtigos.ImageAlign = ContentAlignment.MiddleLeft
        BtnUtilizadores.ImageAlign = ContentAlignment.MiddleLeft
        BtnOutros.ImageAlign = ContentAlignment.MiddleLeft


        ' Clearing the text leaves only the background icon, which fits the 60 by 50 size.
        BtnArtigos.Text = ""
        BtnFamilias.Text = ""
        BtnLojas.Text = ""
        BtnDepartamentos.Text = ""
        BtnUnidades.Text = ""
        BtnTaxas.Text = ""
        BtnVisualizacao.Text = ""
        BtnImportacaoArtigos.Text = ""
        BtnUtilizadores.Text = ""
        BtnOutros.Text = ""

        ' Restores the elements hidden at the start, now that the collapse has finished.
        FrmOrganigramaV3.RSAddLoja.Visible = True
        FrmOrganigramaV3.LblAddLoja.Visible = True
        FrmOrganigramaV3.PBExisteLoja.Visible = True
        FrmOrganigramaV3.PBNExisteLoja.Visible = True
        LblNEmpr.Visible = True
        PBEmpresa.Visible = True
        FrmOrganigramaV3.RSAddLoja.Visible = True
        LblNEmpr.Visible = True
    End Sub
    Private Sub PBHome_Click(sender As Object, e As EventArgs)


        If FormIsOpen(Application.OpenForms, GetType(FrmOrganigramaV3)) Then
            Dim FrmHome As New FrmOrganigramaV3 With {.TopLevel = False, .AutoSize = True}
            FrmHome.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(FrmHome)
            FrmHome.Show()

        Else
            Dim FrmHome As New FrmOrganigramaV3 With {.TopLevel = False, .AutoSize = True}
            FrmHome.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(FrmHome)
            FrmHome.Show()
        End If

        ' Moves focus to the panel that now holds the embedded home screen.
        PnlGlobal.Select()

        Me.BackgroundImage = My.Resources.artigos_menu_color_50x50
        BtnFamilias.BackgroundImage = My.Resources.familia_menu_color_50x50
        BtnLojas.BackgroundImage = My.Resources.loja_menu_color_50x50

        BtnUnidades.BackgroundImage = My.Resources.unidades_menu_color_50x50
        BtnTaxas.BackgroundImage = My.Resources.taxa_menu_color_50x50
        BtnVisualizacao.BackgroundImage = My.Resources.visualizacao_menu_color
        BtnImportacaoArtigos.BackgroundImage = My.Resources.importar_menu_color
        BtnUtilizadores.BackgroundImage = My.Resources.utilizadores_menu_color_50x50

        CorFundo_CinzaMenuLateral(BtnArtigos)
        CorFundo_CinzaMenuLateral(BtnFamilias)
        CorFundo_CinzaMenuLateral(BtnLojas)
        CorFundo_CinzaMenuLateral(BtnUnidades)
        CorFundo_CinzaMenuLateral(BtnTaxas)
        CorFundo_CinzaMenuLateral(BtnVisualizacao)
        CorFundo_CinzaMenuLateral(BtnImportacaoArtigos)
        CorFundo_CinzaMenuLateral(BtnUtilizadores)
        CorFundo_CinzaMenuLateral(BtnOutros)

        CorTextos_Branco(BtnArtigos)
        CorTextos_Branco(BtnFamilias)
        CorTextos_Branco(BtnLojas)
        CorTextos_Branco(BtnUnidades)
        CorTextos_Branco(BtnTaxas)
        CorTextos_Branco(BtnVisualizacao)
        CorTextos_Branco(BtnImportacaoArtigos)
        CorTextos_Branco(BtnUtilizadores)
        CorTextos_Branco(BtnOutros)

        PBHome.Image = My.Resources.home_white
        CorFundo_Vermelho(PBHome)
        PBConfig.Image = My.Resources.Config_dark
        CorFundo_Vermelho(PBConfig)

    End Sub

    ''' <summary>
    ''' Clicking the all-companies icon behaves the same as clicking the company picture. Passing
    ''' Nothing for the event arguments works because PBEmpresa_Click does not read e.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PBAllEmpresas.Click
        PBEmpresa_Click(PBEmpresa, Nothing)
    End Sub

    ''' <summary>
    ''' The company label opens the same companies screen as the company picture.
    ''' </summary>
    Private Sub LblNEmpr_Click(sender As Object, e As EventArgs) Handles LblNEmpr.Click
        PBEmpresa_Click(PBEmpresa, Nothing)
    End Sub

    Private Sub PBHome_Click_1(sender As Object, e As EventArgs) Handles PBHome.Click

        'Fecha os forms no panel do lado direito (painel global)
        Dim formcontrols As String() = {""}
        Dim i As Integer
        For Each ct In PnlGlobal.Controls
            ReDim Preserve formcontrols(i)
            formcontrols(i) = ct.name
            i += 1
        Next
        If i > 0 Then
            For j As Integer = LBound(formcontrols) To UBound(formcontrols)
                If PnlGlobal.Controls.Find(formcontrols(j), True).Length > 0 Then
                    Dim ctl As Control = PnlGlobal.Controls(formcontrols(j))
                    PnlGlobal.Controls.RemoveByKey(formcontrols(j))
                    If TypeOf ctl Is Form AndAlso Not TypeOf ctl Is FrmImportarArtigos Then ctl.Dispose()
                End If
            Next
        End If

        If FormIsOpen(Application.OpenForms, GetType(FrmOrganigramaV3)) Then

            Dim FrmHome As New FrmOrganigramaV3 With {.TopLevel = False, .AutoSize = True}
            FrmHome.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(FrmHome)
            FrmHome.Show()

        Else
            Dim FrmHome As New FrmOrganigramaV3 With {.TopLevel = False, .AutoSize = True}
            FrmHome.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(FrmHome)
            FrmHome.Show()
        End If
        ' Returns the company area to its grey unselected look while the home screen is active.
        PBEmpresa.BackgroundImage = My.Resources.empresa_16x16
        CorFundo_Cinza(PBEmpresa)
        CorFundo_Cinza(PBAllEmpresas)
        CorTextos_Preto(LblNEmpr)
        CorFundo_Cinza(LblNEmpr)
        CorFundo_Cinza(PBAllEmpresas)
        CorFundo_Cinza(LblNEmpr)
        CorFundo_Cinza(PBEmpresa)
        PBHome.Image = My.Resources.home_white
        CorFundo_Vermelho(PBHome)
        PBConfig.Image = My.Resources.Config_dark
        CorFundo_Cinza(PBConfig)
    End Sub

    Private Sub FrmPrincipalV2_MouseLeave(sender As Object, e As EventArgs) Handles Me.MouseLeave
        ' Takes the floating submenu panels out of PnlGlobal when the pointer leaves the main
        ' window.
        PnlGlobal.Controls.Remove(PnlArtigosV2)
        PnlGlobal.Controls.Remove(PnlFamiliasV2)
        PnlGlobal.Controls.Remove(PnlLojasV2)
        PnlGlobal.Controls.Remove(PnlUnidadesV2)
        PnlGlobal.Controls.Remove(PnlTaxasV2)
        PnlGlobal.Controls.Remove(PnlVisualizacaoV2)
        PnlGlobal.Controls.Remove(PnlImportacaoArtigosV2)
        PnlGlobal.Controls.Remove(PnlUtilizadoresV2)
        PnlGlobal.Controls.Remove(PnlOutrosV2)
    End Sub

    Private Sub PBConfig_Click(sender As Object, e As EventArgs) Handles PBConfig.Click


        'Fecha os forms no panel do lado direito (painel global)
        Dim formcontrols As String() = {""}
        Dim i As Integer
        For Each ct In PnlGlobal.Controls
            ReDim Preserve formcontrols(i)
            formcontrols(i) = ct.name
            i += 1
        Next
        If i > 0 Then
            For j As Integer = LBound(formcontrols) To UBound(formcontrols)
                If PnlGlobal.Controls.Find(formcontrols(j), True).Length > 0 Then
                    Dim ctl As Control = PnlGlobal.Controls(formcontrols(j))
                    PnlGlobal.Controls.RemoveByKey(formcontrols(j))
                    If TypeOf ctl Is Form AndAlso Not TypeOf ctl Is FrmImportarArtigos Then ctl.Dispose()
                End If
            Next
        End If

        If FormIsOpen(Application.OpenForms, GetType(FrmConfPerfis)) Then
            Dim FrmConfPerfis1 As New FrmConfPerfis With {.TopLevel = False, .AutoSize = True}
            FrmConfPerfis1.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(FrmConfPerfis1)
            FrmConfPerfis1.Show()

        Else
            Dim FrmConfPerfis1 As New FrmConfPerfis With {.TopLevel = False, .AutoSize = True}
            FrmConfPerfis1.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(FrmConfPerfis1)
            FrmConfPerfis1.Show()
        End If

        ' Returns the company area and home to their unselected look, and marks config as the
        ' active entry.
        PBEmpresa.BackgroundImage = My.Resources.empresa_16x16
        CorFundo_Cinza(PBEmpresa)
        CorFundo_Cinza(PBAllEmpresas)
        CorTextos_Preto(LblNEmpr)
        CorFundo_Cinza(LblNEmpr)
        CorFundo_Cinza(PBAllEmpresas)
        CorFundo_Cinza(LblNEmpr)
        CorFundo_Cinza(PBEmpresa)
        PBHome.Image = My.Resources.home_dark
        CorFundo_Cinza(PBHome)
        PBConfig.Image = My.Resources.Config_White
        CorFundo_Vermelho(PBConfig)
    End Sub

    ''' <summary>
    ''' The exit label reuses the end-session handler so both controls behave the same.
    ''' </summary>
    Private Sub LblSair_Click(sender As Object, e As EventArgs) Handles LblSair.Click
        PBTerminarSessao_Click(PBTerminarSessao, Nothing)
    End Sub
End Class
