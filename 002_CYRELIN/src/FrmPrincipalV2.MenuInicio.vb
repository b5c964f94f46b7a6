Imports System.Security.Cryptography
Imports CYRELIN.QRGenerator.Lib

Partial Public Class FrmPrincipalV2
    Inherits System.Windows.Forms.Form

#Region "Buttons Menu Home"

    ''' <summary>
    ''' Swaps the main area to the tax-rate screen. It empties PnlGlobal, hosts a new FrmTaxasV2
    ''' filling it, then repaints the side menu so only Taxas stands out.
    ''' </summary>
    Private Sub BtnTaxas_Click(sender As Object, e As EventArgs) Handles BtnTaxas.Click
        FrmPrincipal.Close()
        MdlGeral.CEmpresas()

        ' Names are gathered first and removed in a second pass. Removing controls while For Each
        ' walks PnlGlobal.Controls would change the collection mid-loop.
        Dim controlName As String() = New String() {""}
        Dim N As Integer = 0

        For Each item In PnlGlobal.Controls
            ' ReDim Preserve grows the array by one per control and keeps earlier names. With 3
            ' children, N ends at 3 and the indices run 0 to 2.
            ReDim Preserve controlName(N)
            controlName(N) = item.name
            N = N + 1
        Next

        ' N stays 0 only when PnlGlobal has no children, so the removal pass is skipped.
        If N > 0 Then
            For N = LBound(controlName) To UBound(controlName)
                ' Find searches nested children, but RemoveByKey removes only a direct child of
                ' PnlGlobal with that name. This pass also clears any submenu panel currently
                ' placed in PnlGlobal.
                If Me.PnlGlobal.Controls.Find(controlName(N), True).Length > 0 Then
                    Dim ctrl As Control = Me.PnlGlobal.Controls(controlName(N))
                    Me.PnlGlobal.Controls.RemoveByKey(controlName(N))
                    ' An import screen is kept: its automatic import runs on after it leaves the panel.
                    If TypeOf ctrl Is Form AndAlso Not TypeOf ctrl Is FrmImportarArtigos Then ctrl.Dispose()
                End If
            Next
        End If

        If MdlGeral.FormIsOpen(Application.OpenForms, GetType(FrmTaxasV2)) = True Then
            Dim frmTaxas As New FrmTaxasV2()
            ' A Form must stop being top-level before it can be added to another control's
            ' Controls. Windows Forms rejects adding a top-level control.
            frmTaxas.TopLevel = False
            frmTaxas.AutoSize = True
            ' Dock Fill makes the hosted form take the whole of PnlGlobal and follow its size.
            frmTaxas.Dock = System.Windows.Forms.DockStyle.Fill
            PnlGlobal.Controls.Add(frmTaxas)
            ' A child form is not shown by being added, so Show is still needed.
            frmTaxas.Show()
        Else
            Dim frmTaxas As New FrmTaxasV2()
            frmTaxas.TopLevel = False
            frmTaxas.AutoSize = True
            frmTaxas.Dock = System.Windows.Forms.DockStyle.Fill
            PnlGlobal.Controls.Add(frmTaxas)
            frmTaxas.Show()
        End If


        ' Every side-menu entry is reset to grey first, then the chosen one is painted. Any entry
        ' added to the menu needs a reset line in each handler, or it keeps its last highlight.
        ClsCores.CorTextos_CinzaMenuLateral(BtnArtigos)
        ClsCores.CorFundo_CinzaMenuLateral(BtnArtigos)

        ClsCores.CorTextos_CinzaMenuLateral(BtnFamilias)
        ClsCores.CorFundo_CinzaMenuLateral(BtnFamilias)

        ClsCores.CorTextos_CinzaMenuLateral(BtnLojas)
        ClsCores.CorFundo_CinzaMenuLateral(BtnLojas)

        ClsCores.CorTextos_CinzaMenuLateral(BtnDepartamentos)
        ClsCores.CorFundo_CinzaMenuLateral(BtnDepartamentos)

        ClsCores.CorTextos_CinzaMenuLateral(BtnUnidades)
        ClsCores.CorFundo_CinzaMenuLateral(BtnUnidades)

        ClsCores.CorTextos_Branco(BtnTaxas)
        ClsCores.CorTextos_Branco(BtnTaxasV2)
        ' This dark background does not last: the red set further down runs later and wins.
        ClsCores.CorFundo_PretoMAX(BtnTaxas)
        ClsCores.CorFundo_PretoMAXPNL2(PnlTaxasV2)

        ClsCores.CorTextos_CinzaMenuLateral(BtnVisualizacao)
        ClsCores.CorFundo_CinzaMenuLateral(BtnVisualizacao)

        ClsCores.CorTextos_CinzaMenuLateral(BtnImportacaoArtigos)
        ClsCores.CorFundo_CinzaMenuLateral(BtnImportacaoArtigos)

        ClsCores.CorTextos_CinzaMenuLateral(BtnUtilizadores)
        ClsCores.CorFundo_CinzaMenuLateral(BtnUtilizadores)

        ClsCores.CorTextos_CinzaMenuLateral(BtnOutros)
        ClsCores.CorFundo_CinzaMenuLateral(BtnOutros)

        ' The indicator bar is moved to the chosen button's Top and Height. It only lines up while
        ' both share the same parent coordinates.
        PnlBarraBotoes.Height = BtnTaxas.Height
        PnlBarraBotoes.Top = BtnTaxas.Top

        ' All icons go back to their colour variant. Only the chosen entry gets its white variant,
        ' to contrast with the red background.
        BtnArtigos.BackgroundImage = My.Resources.artigos_menu_color_50x50
        BtnFamilias.BackgroundImage = My.Resources.familia_menu_color_50x50
        BtnLojas.BackgroundImage = My.Resources.loja_menu_color_50x50
        BtnDepartamentos.BackgroundImage = My.Resources.departamento_menu_color_50x50
        BtnUnidades.BackgroundImage = My.Resources.unidades_menu_color_50x50
        BtnTaxas.BackgroundImage = My.Resources.taxa_menu_branco_50x50
        ' Red is applied after the dark background above, so the selected button ends up red with
        ' white text. Keep this order.
        ClsCores.CorFundo_Vermelho(BtnTaxas)
        ClsCores.CorTextos_Branco(BtnTaxas)
        BtnVisualizacao.BackgroundImage = My.Resources.visualizacao_menu_color
        BtnImportacaoArtigos.BackgroundImage = My.Resources.importar_menu_color
        BtnUtilizadores.BackgroundImage = My.Resources.utilizadores_menu_color_50x50
        BtnOutros.BackgroundImage = My.Resources.outros_menu_color

        ' Submenu labels go back to grey. The selected entry's submenu label was already set white
        ' above.
        ClsCores.CorTextos_CinzaMenuLateral(BtnFamiliasV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnLojasV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnDepartamentosV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnUnidadesV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnUtilizadoresV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnVisualizacaoV2)

        ClsCores.CorTextos_CinzaMenuLateral(BtnImportacaoArtigosV2)

        ' The header icons and company label are put back to their grey, dark-icon state on every
        ' menu switch.
        PBEmpresa.BackgroundImage = My.Resources.empresa_16x16

        ClsCores.CorFundo_Cinza(PBEmpresa)
        ClsCores.CorFundo_Cinza(PBAllEmpresas)

        ClsCores.CorTextos_Preto(LblNEmpr)
        ClsCores.CorFundo_Cinza(LblNEmpr)

        PBHome.Image = My.Resources.home_dark
        ClsCores.CorFundo_Cinza(PBHome)

        PBConfig.Image = My.Resources.Config_dark
        ClsCores.CorFundo_Cinza(PBConfig)

        FrmPrincipal.Close()
    End Sub


    ''' <summary>
    ''' Same sequence as the tax-rate entry, but it hosts FrmVisualizacao and highlights
    ''' Visualizacao.
    ''' </summary>
    Private Sub BtnVisualizacao_Click(sender As Object, e As EventArgs) Handles BtnVisualizacao.Click
        FrmPrincipal.Close()
        MdlGeral.CEmpresas()


        Dim controlName As String() = New String() {""}
        Dim N As Integer = 0

        For Each item In PnlGlobal.Controls
            ReDim Preserve controlName(N)
            controlName(N) = item.name
            N = N + 1
        Next

        If N > 0 Then
            For N = LBound(controlName) To UBound(controlName)
                If Me.PnlGlobal.Controls.Find(controlName(N), True).Length > 0 Then
                    Dim ctrl As Control = Me.PnlGlobal.Controls(controlName(N))
                    Me.PnlGlobal.Controls.RemoveByKey(controlName(N))
                    If TypeOf ctrl Is Form AndAlso Not TypeOf ctrl Is FrmImportarArtigos Then ctrl.Dispose()
                End If
            Next
        End If

        ' Both branches build, dock and show a new FrmVisualizacao in PnlGlobal.
        If MdlGeral.FormIsOpen(Application.OpenForms, GetType(FrmVisualizacao)) = True Then
            Dim frmVisu As New FrmVisualizacao()
            frmVisu.TopLevel = False
            frmVisu.AutoSize = True
            frmVisu.Dock = System.Windows.Forms.DockStyle.Fill
            PnlGlobal.Controls.Add(frmVisu)
            frmVisu.Show()
        Else
            Dim frmVisu As New FrmVisualizacao()
            frmVisu.TopLevel = False
            frmVisu.AutoSize = True
            frmVisu.Dock = System.Windows.Forms.DockStyle.Fill
            PnlGlobal.Controls.Add(frmVisu)
            frmVisu.Show()
        End If


        ClsCores.CorTextos_CinzaMenuLateral(BtnArtigos)
        ClsCores.CorFundo_CinzaMenuLateral(BtnArtigos)

        ClsCores.CorTextos_CinzaMenuLateral(BtnFamilias)
        ClsCores.CorFundo_CinzaMenuLateral(BtnFamilias)

        ClsCores.CorTextos_CinzaMenuLateral(BtnLojas)
        ClsCores.CorFundo_CinzaMenuLateral(BtnLojas)

        ClsCores.CorTextos_CinzaMenuLateral(BtnDepartamentos)
        ClsCores.CorFundo_CinzaMenuLateral(BtnDepartamentos)

        ClsCores.CorTextos_CinzaMenuLateral(BtnUnidades)
        ClsCores.CorFundo_CinzaMenuLateral(BtnUnidades)

        ClsCores.CorTextos_CinzaMenuLateral(BtnTaxas)
        ClsCores.CorFundo_CinzaMenuLateral(BtnTaxas)

        ClsCores.CorTextos_Branco(BtnVisualizacao)
        ClsCores.CorTextos_Branco(BtnVisualizacaoV2)
        ClsCores.CorFundo_PretoMAX(BtnVisualizacao)
        ' The view and import submenu panels are both given the dark background here.
        ClsCores.CorFundo_PretoMAXPNL2(PnlVisualizacaoV2)
        ClsCores.CorFundo_PretoMAXPNL2(PnlImportacaoArtigosV2)

        ClsCores.CorTextos_CinzaMenuLateral(BtnUtilizadores)
        ClsCores.CorFundo_CinzaMenuLateral(BtnUtilizadores)

        ClsCores.CorTextos_CinzaMenuLateral(BtnImportacaoArtigos)
        ClsCores.CorFundo_CinzaMenuLateral(BtnImportacaoArtigos)

        ClsCores.CorTextos_CinzaMenuLateral(BtnOutros)
        ClsCores.CorFundo_CinzaMenuLateral(BtnOutros)

        PnlBarraBotoes.Height = BtnVisualizacao.Height
        PnlBarraBotoes.Top = BtnVisualizacao.Top

        BtnArtigos.BackgroundImage = My.Resources.artigos_menu_color_50x50
        BtnFamilias.BackgroundImage = My.Resources.familia_menu_color_50x50
        BtnLojas.BackgroundImage = My.Resources.loja_menu_color_50x50
        BtnDepartamentos.BackgroundImage = My.Resources.departamento_menu_color_50x50
        BtnUnidades.BackgroundImage = My.Resources.unidades_menu_color_50x50
        BtnTaxas.BackgroundImage = My.Resources.taxa_menu_color_50x50
        BtnVisualizacao.BackgroundImage = My.Resources.visualizacao_menu_color
        ' Red is set after the dark background above, so it is the colour that remains.
        ClsCores.CorFundo_Vermelho(BtnVisualizacao)
        ClsCores.CorTextos_Branco(BtnVisualizacao)


        BtnUtilizadores.BackgroundImage = My.Resources.utilizadores_menu_color_50x50
        BtnOutros.BackgroundImage = My.Resources.outros_menu_color

        ClsCores.CorTextos_CinzaMenuLateral(BtnFamiliasV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnLojasV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnDepartamentosV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnUnidadesV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnUtilizadoresV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnTaxasV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnImportacaoArtigosV2)

        PBEmpresa.BackgroundImage = My.Resources.empresa_16x16

        ClsCores.CorFundo_Cinza(PBEmpresa)
        ClsCores.CorFundo_Cinza(PBAllEmpresas)

        ClsCores.CorTextos_Preto(LblNEmpr)
        ClsCores.CorFundo_Cinza(LblNEmpr)

        PBHome.Image = My.Resources.home_dark
        ClsCores.CorFundo_Cinza(PBHome)

        PBConfig.Image = My.Resources.Config_dark
        ClsCores.CorFundo_Cinza(PBConfig)

        FrmPrincipal.Close()
    End Sub

    ''' <summary>
    ''' Same sequence as the other entries, but it hosts FrmImportarArtigos and highlights
    ''' Importacao de Artigos.
    ''' </summary>
    Private Sub BtnImportacaoArtigos_Click(sender As Object, e As EventArgs) Handles BtnImportacaoArtigos.Click
        FrmPrincipal.Close()
        MdlGeral.CEmpresas()


        Dim controlName As String() = New String() {""}
        Dim N As Integer = 0

        For Each item In PnlGlobal.Controls
            ReDim Preserve controlName(N)
            controlName(N) = item.name
            N = N + 1
        Next

        If N > 0 Then
            For N = LBound(controlName) To UBound(controlName)
                If Me.PnlGlobal.Controls.Find(controlName(N), True).Length > 0 Then
                    Dim ctrl As Control = Me.PnlGlobal.Controls(controlName(N))
                    Me.PnlGlobal.Controls.RemoveByKey(controlName(N))
                    If TypeOf ctrl Is Form AndAlso Not TypeOf ctrl Is FrmImportarArtigos Then ctrl.Dispose()
                End If
            Next
        End If

        ' Both branches build, dock and show a new FrmImportarArtigos in PnlGlobal.
        If MdlGeral.FormIsOpen(Application.OpenForms, GetType(FrmImportarArtigos)) = True Then
            Dim frmImportacao As New FrmImportarArtigos()
            frmImportacao.TopLevel = False
            frmImportacao.AutoSize = True
            frmImportacao.Dock = System.Windows.Forms.DockStyle.Fill
            PnlGlobal.Controls.Add(frmImportacao)
            frmImportacao.Show()
        Else
            Dim frmImportacao As New FrmImportarArtigos()
            frmImportacao.TopLevel = False
            frmImportacao.AutoSize = True
            frmImportacao.Dock = System.Windows.Forms.DockStyle.Fill
            PnlGlobal.Controls.Add(frmImportacao)
            frmImportacao.Show()
        End If


        ClsCores.CorTextos_CinzaMenuLateral(BtnArtigos)
        ClsCores.CorFundo_CinzaMenuLateral(BtnArtigos)

        ClsCores.CorTextos_CinzaMenuLateral(BtnFamilias)
        ClsCores.CorFundo_CinzaMenuLateral(BtnFamilias)

        ClsCores.CorTextos_CinzaMenuLateral(BtnLojas)
        ClsCores.CorFundo_CinzaMenuLateral(BtnLojas)

        ClsCores.CorTextos_CinzaMenuLateral(BtnDepartamentos)
        ClsCores.CorFundo_CinzaMenuLateral(BtnDepartamentos)

        ClsCores.CorTextos_CinzaMenuLateral(BtnUnidades)
        ClsCores.CorFundo_CinzaMenuLateral(BtnUnidades)

        ClsCores.CorTextos_CinzaMenuLateral(BtnTaxas)
        ClsCores.CorFundo_CinzaMenuLateral(BtnTaxas)

        ClsCores.CorTextos_CinzaMenuLateral(BtnVisualizacao)
        ClsCores.CorFundo_CinzaMenuLateral(BtnVisualizacao)

        ClsCores.CorTextos_Branco(BtnImportacaoArtigos)
        ClsCores.CorTextos_Branco(BtnImportacaoArtigosV2)
        ClsCores.CorFundo_PretoMAX(BtnImportacaoArtigos)
        ' As in the view handler, both the view and import submenu panels get the dark background.
        ClsCores.CorFundo_PretoMAXPNL2(PnlVisualizacaoV2)
        ClsCores.CorFundo_PretoMAXPNL2(PnlImportacaoArtigosV2)

        ClsCores.CorTextos_CinzaMenuLateral(BtnUtilizadores)
        ClsCores.CorFundo_CinzaMenuLateral(BtnUtilizadores)

        ClsCores.CorTextos_CinzaMenuLateral(BtnOutros)
        ClsCores.CorFundo_CinzaMenuLateral(BtnOutros)

        PnlBarraBotoes.Height = BtnImportacaoArtigos.Height
        PnlBarraBotoes.Top = BtnImportacaoArtigos.Top

        BtnArtigos.BackgroundImage = My.Resources.artigos_menu_color_50x50
        BtnFamilias.BackgroundImage = My.Resources.familia_menu_color_50x50
        BtnLojas.BackgroundImage = My.Resources.loja_menu_color_50x50
        BtnDepartamentos.BackgroundImage = My.Resources.departamento_menu_color_50x50
        BtnUnidades.BackgroundImage = My.Resources.unidades_menu_color_50x50
        BtnTaxas.BackgroundImage = My.Resources.taxa_menu_color_50x50
        BtnVisualizacao.BackgroundImage = My.Resources.visualizacao_menu_color
        BtnImportacaoArtigos.BackgroundImage = My.Resources.importar_menu_color
        ' Red is set after the dark background above, so it is the colour that remains.
        ClsCores.CorFundo_Vermelho(BtnImportacaoArtigos)
        ClsCores.CorTextos_Branco(BtnImportacaoArtigos)


        BtnUtilizadores.BackgroundImage = My.Resources.utilizadores_menu_color_50x50
        BtnOutros.BackgroundImage = My.Resources.outros_menu_color

        ClsCores.CorTextos_CinzaMenuLateral(BtnFamiliasV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnLojasV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnDepartamentosV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnUnidadesV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnUtilizadoresV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnTaxasV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnVisualizacaoV2)

        PBEmpresa.BackgroundImage = My.Resources.empresa_16x16

        ClsCores.CorFundo_Cinza(PBEmpresa)
        ClsCores.CorFundo_Cinza(PBAllEmpresas)

        ClsCores.CorTextos_Preto(LblNEmpr)
        ClsCores.CorFundo_Cinza(LblNEmpr)

        PBHome.Image = My.Resources.home_dark
        ClsCores.CorFundo_Cinza(PBHome)

        PBConfig.Image = My.Resources.Config_dark
        ClsCores.CorFundo_Cinza(PBConfig)

        FrmPrincipal.Close()
    End Sub

    ''' <summary>
    ''' This handler only moves the highlight to Utilizadores. It does not call CEmpresas, and it
    ''' leaves PnlGlobal's contents as they were.
    ''' </summary>
    Private Sub BtnUtilizadores_Click(sender As Object, e As EventArgs) Handles BtnUtilizadores.Click
        FrmPrincipal.Close()


        ClsCores.CorTextos_CinzaMenuLateral(BtnArtigos)
        ClsCores.CorFundo_CinzaMenuLateral(BtnArtigos)

        ClsCores.CorTextos_CinzaMenuLateral(BtnFamilias)
        ClsCores.CorFundo_CinzaMenuLateral(BtnFamilias)

        ClsCores.CorTextos_CinzaMenuLateral(BtnLojas)
        ClsCores.CorFundo_CinzaMenuLateral(BtnLojas)

        ClsCores.CorTextos_CinzaMenuLateral(BtnDepartamentos)
        ClsCores.CorFundo_CinzaMenuLateral(BtnDepartamentos)

        ClsCores.CorTextos_CinzaMenuLateral(BtnUnidades)
        ClsCores.CorFundo_CinzaMenuLateral(BtnUnidades)

        ClsCores.CorTextos_CinzaMenuLateral(BtnTaxas)
        ClsCores.CorFundo_CinzaMenuLateral(BtnTaxas)

        ClsCores.CorTextos_CinzaMenuLateral(BtnVisualizacao)
        ClsCores.CorFundo_CinzaMenuLateral(BtnVisualizacao)

        ClsCores.CorTextos_CinzaMenuLateral(BtnImportacaoArtigos)
        ClsCores.CorFundo_CinzaMenuLateral(BtnImportacaoArtigos)

        ClsCores.CorTextos_Branco(BtnUtilizadores)
        ClsCores.CorTextos_Branco(BtnUtilizadoresV2)
        ClsCores.CorFundo_PretoMAX(BtnUtilizadores)
        ' Here the submenu panel uses CorFundo_PretoMAX, not the PNL2 variant used by the other
        ' entries.
        ClsCores.CorFundo_PretoMAX(PnlUtilizadoresV2)


        ClsCores.CorTextos_CinzaMenuLateral(BtnOutros)
        ClsCores.CorFundo_CinzaMenuLateral(BtnOutros)

        BtnArtigos.BackgroundImage = My.Resources.artigos_menu_color_50x50
        BtnFamilias.BackgroundImage = My.Resources.familia_menu_color_50x50
        BtnLojas.BackgroundImage = My.Resources.loja_menu_color_50x50
        BtnDepartamentos.BackgroundImage = My.Resources.departamento_menu_color_50x50
        BtnUnidades.BackgroundImage = My.Resources.unidades_menu_color_50x50
        BtnTaxas.BackgroundImage = My.Resources.taxa_menu_color_50x50
        BtnVisualizacao.BackgroundImage = My.Resources.visualizacao_menu_color
        BtnImportacaoArtigos.BackgroundImage = My.Resources.importar_menu_color
        BtnUtilizadores.BackgroundImage = My.Resources.utilizadores_menu_branco_50x50
        ' Red is set after the dark background above, so the selected button ends up red.
        ClsCores.CorFundo_Vermelho(BtnUtilizadores)
        ClsCores.CorTextos_Branco(BtnUtilizadores)
        BtnOutros.BackgroundImage = My.Resources.outros_menu_color

        PnlBarraBotoes.Height = BtnUtilizadores.Height
        PnlBarraBotoes.Top = BtnUtilizadores.Top

        ClsCores.CorTextos_CinzaMenuLateral(BtnFamiliasV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnLojasV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnDepartamentosV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnUnidadesV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnTaxasV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnImportacaoArtigosV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnVisualizacaoV2)

        FrmPrincipal.Close()
    End Sub

#End Region

#Region "minimizar, restaurar frmprincipalV2"


    Private Sub PBMinimizar_Click(sender As Object, e As EventArgs) Handles PBMinimizar.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Returns the window to normal size and centres it. The maximise and restore icons are swapped
    ''' so only the one that applies is visible.
    ''' </summary>
    Private Sub PBRestaurar_Click(sender As Object, e As EventArgs) Handles PBRestaurar.Click
        Me.WindowState = FormWindowState.Normal
        Me.CenterToScreen()
        Me.CenterToParent()
        PBMaximizar.Visible = True
        PBRestaurar.Visible = False
    End Sub

#End Region

#Region "form resize"

    Private Sub FrmPrincipalV2_Resize(sender As Object, e As EventArgs) Handles Me.Resize

    End Sub

    ''' <summary>
    ''' Brings the window back from the tray. Show comes before the state change so a hidden form is
    ''' visible again when restored.
    ''' </summary>
    Private Sub IconSystemTray_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles IconSystemTray.MouseDoubleClick
        Me.Show()
        Me.WindowState = FormWindowState.Normal
        ' The tray icon is hidden once the window is back.
        IconSystemTray.Visible = False
    End Sub

#End Region

    ''' <summary>
    ''' Hovering over the top panel hides every submenu panel by detaching it from PnlGlobal.
    ''' ControlCollection.Remove does nothing for a panel that is not currently there, so repeated
    ''' hovers are harmless.
    ''' </summary>
    Private Sub PnlSuperior_MouseHover(sender As Object, e As EventArgs) Handles PnlSuperior.MouseHover
        ' Remove detaches the panel without disposing it, so the same instance can be added to
        ' PnlGlobal again later.
        Me.PnlGlobal.Controls.Remove(PnlArtigosV2)
        Me.PnlGlobal.Controls.Remove(PnlFamiliasV2)
        Me.PnlGlobal.Controls.Remove(PnlLojasV2)
        Me.PnlGlobal.Controls.Remove(PnlUnidadesV2)
        Me.PnlGlobal.Controls.Remove(PnlTaxasV2)
        Me.PnlGlobal.Controls.Remove(PnlVisualizacaoV2)
        Me.PnlGlobal.Controls.Remove(PnlImportacaoArtigosV2)
        Me.PnlGlobal.Controls.Remove(PnlUtilizadoresV2)
        Me.PnlGlobal.Controls.Remove(PnlOutrosV2)
    End Sub

    ''' <summary>
    ''' Same submenu hiding as the top panel, triggered from the top-left picture.
    ''' </summary>
    Private Sub PBCantoSuperiorEsquerdo_MouseHover(sender As Object, e As EventArgs) Handles PBCantoSuperiorEsquerdo.MouseHover
        Me.PnlGlobal.Controls.Remove(PnlArtigosV2)
        Me.PnlGlobal.Controls.Remove(PnlFamiliasV2)
        Me.PnlGlobal.Controls.Remove(PnlLojasV2)
        Me.PnlGlobal.Controls.Remove(PnlUnidadesV2)
        Me.PnlGlobal.Controls.Remove(PnlTaxasV2)
        Me.PnlGlobal.Controls.Remove(PnlVisualizacaoV2)
        Me.PnlGlobal.Controls.Remove(PnlImportacaoArtigosV2)
        Me.PnlGlobal.Controls.Remove(PnlUtilizadoresV2)
        Me.PnlGlobal.Controls.Remove(PnlOutrosV2)
    End Sub

    ''' <summary>
    ''' Same submenu hiding, triggered from the bottom picture.
    ''' </summary>
    Private Sub PBBaixo_MouseHover(sender As Object, e As EventArgs) Handles PBBaixo.MouseHover
        Me.PnlGlobal.Controls.Remove(PnlArtigosV2)
        Me.PnlGlobal.Controls.Remove(PnlFamiliasV2)
        Me.PnlGlobal.Controls.Remove(PnlLojasV2)
        Me.PnlGlobal.Controls.Remove(PnlUnidadesV2)
        Me.PnlGlobal.Controls.Remove(PnlTaxasV2)
        Me.PnlGlobal.Controls.Remove(PnlVisualizacaoV2)
        Me.PnlGlobal.Controls.Remove(PnlImportacaoArtigosV2)
        Me.PnlGlobal.Controls.Remove(PnlUtilizadoresV2)
        Me.PnlGlobal.Controls.Remove(PnlOutrosV2)
    End Sub

    ''' <summary>
    ''' Same submenu hiding, triggered from the background picture.
    ''' </summary>
    Private Sub PBBackFoto_MouseHover(sender As Object, e As EventArgs) Handles PBBackFoto.MouseHover
        Me.PnlGlobal.Controls.Remove(PnlArtigosV2)
        Me.PnlGlobal.Controls.Remove(PnlFamiliasV2)
        Me.PnlGlobal.Controls.Remove(PnlLojasV2)
        Me.PnlGlobal.Controls.Remove(PnlUnidadesV2)
        Me.PnlGlobal.Controls.Remove(PnlTaxasV2)
        Me.PnlGlobal.Controls.Remove(PnlVisualizacaoV2)
        Me.PnlGlobal.Controls.Remove(PnlImportacaoArtigosV2)
        Me.PnlGlobal.Controls.Remove(PnlUtilizadoresV2)
        Me.PnlGlobal.Controls.Remove(PnlOutrosV2)
    End Sub

    ''' <summary>
    ''' Same submenu hiding, triggered when the pointer rests on the main area itself.
    ''' </summary>
    Private Sub PnlGlobal_MouseHover(sender As Object, e As EventArgs) Handles PnlGlobal.MouseHover
        Me.PnlGlobal.Controls.Remove(PnlArtigosV2)
        Me.PnlGlobal.Controls.Remove(PnlFamiliasV2)
        Me.PnlGlobal.Controls.Remove(PnlLojasV2)
        Me.PnlGlobal.Controls.Remove(PnlUnidadesV2)
        Me.PnlGlobal.Controls.Remove(PnlTaxasV2)
        Me.PnlGlobal.Controls.Remove(PnlVisualizacaoV2)
        Me.PnlGlobal.Controls.Remove(PnlImportacaoArtigosV2)
        Me.PnlGlobal.Controls.Remove(PnlUtilizadoresV2)
        Me.PnlGlobal.Controls.Remove(PnlOutrosV2)
    End Sub

    ''' <summary>
    ''' Same submenu hiding, triggered from the licence panel.
    ''' </summary>
    Private Sub PnlLicenca_MouseHover(sender As Object, e As EventArgs) Handles pnlLicenca.MouseHover
        Me.PnlGlobal.Controls.Remove(PnlArtigosV2)
        Me.PnlGlobal.Controls.Remove(PnlFamiliasV2)
        Me.PnlGlobal.Controls.Remove(PnlLojasV2)
        Me.PnlGlobal.Controls.Remove(PnlUnidadesV2)
        Me.PnlGlobal.Controls.Remove(PnlTaxasV2)
        Me.PnlGlobal.Controls.Remove(PnlVisualizacaoV2)
        Me.PnlGlobal.Controls.Remove(PnlImportacaoArtigosV2)
        Me.PnlGlobal.Controls.Remove(PnlUtilizadoresV2)
        Me.PnlGlobal.Controls.Remove(PnlOutrosV2)
    End Sub
End Class
