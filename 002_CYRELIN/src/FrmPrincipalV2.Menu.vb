Imports System.Data.SqlClient

Partial Public Class FrmPrincipalV2
    Inherits Form

    ''' <summary>
    ''' Empties the central panel, loads a new FrmArtigosV2 into it and marks BtnArtigos as the
    ''' selected menu button.
    ''' </summary>
    Private Sub BtnArtigos_Click(sender As Object, e As EventArgs) Handles BtnArtigos.Click
        FrmPrincipal.Close()
        CEmpresas()

        Dim nome() As String = {""}
        Dim indice As Integer = 0

        ' Names are collected first so the removal loop below does not change PnlGlobal.Controls
        ' while it is being enumerated. The same rules as the company handler apply: names must be
        ' non-empty, and RemoveByKey removes only direct children.
        For Each ctrl In PnlGlobal.Controls
            ReDim Preserve nome(indice)
            nome(indice) = ctrl.name
            indice += 1
        Next

        If indice > 0 Then
            For indice = LBound(nome) To UBound(nome)
                If PnlGlobal.Controls.Find(nome(indice), True).Length > 0 Then
                    Dim ctrlRemovido As Control = PnlGlobal.Controls(nome(indice))
                    PnlGlobal.Controls.RemoveByKey(nome(indice))
                    ' An import screen is kept: its automatic import runs on after it leaves the panel.
                    If TypeOf ctrlRemovido Is Form AndAlso Not TypeOf ctrlRemovido Is FrmImportarArtigos Then ctrlRemovido.Dispose()
                End If
            Next
        End If

        ' Both branches create a new instance in the same way, so keep them in step.
        If FormIsOpen(Application.OpenForms, GetType(FrmArtigosV2)) Then
            ' TopLevel = False is what allows the form to be added to PnlGlobal. Dock = Fill makes
            ' it take up the whole panel.
            Dim Form As New FrmArtigosV2 With {
                .TopLevel = False,
                .AutoSize = True
            }
            Form.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(Form)
            Form.Show()
        Else
            Dim Form As New FrmArtigosV2 With {
                .TopLevel = False,
                .AutoSize = True
            }
            Form.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(Form)
            Form.Show()
        End If

        ' BtnArtigos gets another background and text colour further down. The calls that come
        ' later decide how it finally looks, so keep them after this block.
        ClsCores.CorTextos_Branco(BtnArtigos)
        ClsCores.CorTextos_Branco(BtnArtigosV2)
        ClsCores.CorFundo_PretoMAX(BtnArtigos)
        ClsCores.CorFundo_PretoMAX(PnlArtigosV2)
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
        ClsCores.CorTextos_CinzaMenuLateral(BtnImportacaoArtigos)
        ClsCores.CorFundo_CinzaMenuLateral(BtnImportacaoArtigos)
        ClsCores.CorTextos_CinzaMenuLateral(BtnUtilizadores)
        ClsCores.CorFundo_CinzaMenuLateral(BtnUtilizadores)
        ClsCores.CorTextos_CinzaMenuLateral(BtnOutros)
        ClsCores.CorFundo_CinzaMenuLateral(BtnOutros)

        ClsCores.CorTextos_CinzaMenuLateral(BtnOutros)
        ClsCores.CorFundo_CinzaMenuLateral(BtnOutros)

        ' Only the selected button uses the "branco" icon, and every other button is reset to its
        ' "color" icon. When adding a menu button, reset its icon in every handler.
        BtnArtigos.BackgroundImage = My.Resources.artigos_menu_branco_50x50
        ClsCores.CorFundo_Vermelho(BtnArtigos)
        ClsCores.CorTextos_Branco(BtnArtigos)

        BtnFamilias.BackgroundImage = My.Resources.familia_menu_color_50x50
        BtnLojas.BackgroundImage = My.Resources.loja_menu_color_50x50
        BtnDepartamentos.BackgroundImage = My.Resources.departamento_menu_color_50x50
        BtnUnidades.BackgroundImage = My.Resources.unidades_menu_color_50x50
        BtnTaxas.BackgroundImage = My.Resources.taxa_menu_color_50x50
        BtnVisualizacao.BackgroundImage = My.Resources.visualizacao_menu_color
        BtnImportacaoArtigos.BackgroundImage = My.Resources.importar_menu_color
        BtnUtilizadores.BackgroundImage = My.Resources.utilizadores_menu_color_50x50
        BtnOutros.BackgroundImage = My.Resources.outros_menu_color

        ' Moves the indicator bar so it lines up with the selected button.
        PnlBarraBotoes.Height = BtnArtigos.Height
        PnlBarraBotoes.Top = BtnArtigos.Top

        ClsCores.CorTextos_CinzaMenuLateral(BtnArtigosV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnLojasV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnDepartamentosV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnUnidadesV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnTaxasV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnVisualizacaoV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnImportacaoArtigosV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnUtilizadoresV2)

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
    ''' Shows PnlOutrosV2 inside PnlGlobal without clearing PnlGlobal first, unlike the other menu
    ''' handlers. Screens that were already loaded stay underneath.
    ''' </summary>
    Private Sub BtnOutros_Click(sender As Object, e As EventArgs) Handles BtnOutros.Click
        PnlBarraBotoes.Height = BtnOutros.Height
        PnlBarraBotoes.Top = BtnOutros.Top
        BtnOutros.Cursor = Cursors.Hand

        ' Only PnlOutrosV2 is left visible out of the submenu panels.
        PnlArtigosV2.Visible = False
        PnlFamiliasV2.Visible = False
        PnlLojasV2.Visible = False
        PnlDepartamentosV2.Visible = False
        PnlUnidadesV2.Visible = False
        PnlTaxasV2.Visible = False
        PnlVisualizacaoV2.Visible = False
        PnlImportacaoArtigosV2.Visible = False
        PnlUtilizadoresV2.Visible = False
        PnlOutrosV2.Visible = True

        ' A control can only have one parent, so adding the panel here moves it into PnlGlobal.
        PnlGlobal.Controls.Add(PnlOutrosV2)

        ' BringToFront runs after Add so the panel sits above whatever PnlGlobal already holds.
        PnlOutrosV2.BringToFront()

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
        ClsCores.CorTextos_Branco(BtnOutros)
        ClsCores.CorFundo_PretoMAX(BtnOutros)

        ClsCores.CorFundo_PretoMAXPNL2(PnlVisualizacaoV2)
        ClsCores.CorFundo_PretoMAXPNL2(PnlImportacaoArtigosV2)

        ClsCores.CorTextos_CinzaMenuLateral(BtnUtilizadores)
        ClsCores.CorFundo_CinzaMenuLateral(BtnUtilizadores)


        BtnArtigos.BackgroundImage = My.Resources.artigos_menu_color_50x50
        BtnFamilias.BackgroundImage = My.Resources.familia_menu_color_50x50
        BtnLojas.BackgroundImage = My.Resources.loja_menu_color_50x50
        BtnDepartamentos.BackgroundImage = My.Resources.departamento_menu_color_50x50
        BtnUnidades.BackgroundImage = My.Resources.unidades_menu_color_50x50
        BtnTaxas.BackgroundImage = My.Resources.taxa_menu_color_50x50
        BtnVisualizacao.BackgroundImage = My.Resources.visualizacao_menu_color
        BtnImportacaoArtigos.BackgroundImage = My.Resources.importar_menu_color

        ' The red background and white text are applied after the grey reset above so that
        ' BtnOutros ends up as the highlighted button.
        ClsCores.CorFundo_Vermelho(BtnOutros)
        ClsCores.CorTextos_Branco(BtnOutros)
        BtnUtilizadores.BackgroundImage = My.Resources.utilizadores_menu_color_50x50

        BtnOutros.BackgroundImage = My.Resources.outros_menu_branco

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
    ''' Marks the chosen company as current in EMPRESAS, then clears the central panel and shows the
    ''' organisation chart. Expects an item to be selected: with SelectedIndex at -1, SelectedItem
    ''' is Nothing and ToString cannot be called.
    ''' </summary>
    Private Sub CmbEmpresas_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbEmpresas.SelectedIndexChanged
        Dim NomeEmp As String = CmbEmpresas.SelectedItem.ToString()
        Dim Tabela As String = "EMPRESAS"
        Dim QueryLigacao As New SqlConnection(ClsLigacaoSql.StrQueryLig)
        Try
        ' Every row is reset to 0 first and the chosen row is set to 1 afterwards, so at most one
        ' name is current. Swapping the two updates would leave no company marked.
        Dim SqlUpdateEmpValor0 As New SqlCommand("UPDATE " & Tabela & " SET EMPRESAATUAL = 0", QueryLigacao)
        QueryLigacao.Open()
        ' The two updates are separate statements with no transaction. If the second one fails,
        ' every row stays at 0.
        SqlUpdateEmpValor0.ExecuteNonQuery()
        QueryLigacao.Close()
        ' The company name goes in as a parameter. If no row has that name, no company is marked.
        ' If several rows share the name, all of them are marked.
        Dim SqlUpdateEmpValor1 As New SqlCommand("UPDATE " & Tabela & " SET EMPRESAATUAL = 1 WHERE NOMEEMPRESA = @NomeEmp", QueryLigacao)
        SqlUpdateEmpValor1.Parameters.AddWithValue("@NomeEmp", NomeEmp)
        ' The same connection is reopened for the second command after the Close above.
        QueryLigacao.Open()
        SqlUpdateEmpValor1.ExecuteNonQuery()
        QueryLigacao.Close()
        Finally
        QueryLigacao.Dispose()
        End Try

        ' Names are gathered first and removed in a second pass, so the removal does not alter
        ' PnlGlobal.Controls while For Each is walking it. With 3 children, nome ends as
        ' nome(0..2). With none, indice stays 0 and the removal is skipped.
        Dim nome() As String = {""}
        Dim indice As Integer = 0

        For Each ctrl In PnlGlobal.Controls
            ReDim Preserve nome(indice)
            nome(indice) = ctrl.name
            indice += 1
        Next

        If indice > 0 Then
            For indice = LBound(nome) To UBound(nome)
                ' Controls.Find rejects an empty key, so every control placed in PnlGlobal needs a
                ' non-empty Name. Find searches nested children, but RemoveByKey only removes a
                ' direct child of PnlGlobal.
                If PnlGlobal.Controls.Find(nome(indice), True).Length > 0 Then
                    ' RemoveByKey removes the first match only. Two children with the same name
                    ' still both go, because each one left its own entry in nome.
                    Dim ctrlRemovido As Control = PnlGlobal.Controls(nome(indice))
                    PnlGlobal.Controls.RemoveByKey(nome(indice))
                    ' Released after the change: the company screens that set CmbEmpresas are still in their own handlers.
                    If TypeOf ctrlRemovido Is Form AndAlso Not TypeOf ctrlRemovido Is FrmImportarArtigos Then BeginInvoke(New MethodInvoker(AddressOf ctrlRemovido.Dispose))
                End If
            Next
        End If

        ' The indicator bar is aligned to BtnArtigos, although this handler shows the organisation
        ' chart.
        PnlBarraBotoes.Height = BtnArtigos.Height
        PnlBarraBotoes.Top = BtnArtigos.Top

        ' Both branches create a new FrmOrganigramaV3 in the same way, so a change here has to be
        ' made in both.
        If FormIsOpen(Application.OpenForms, GetType(FrmOrganigramaV3)) Then
            ' A form has to have TopLevel = False before it can be added to another control's
            ' Controls collection.
            Dim Form As New FrmOrganigramaV3 With {
                .TopLevel = False,
                .AutoSize = True
            }
            Form.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(Form)
            Form.Show()
        Else
            Dim Form As New FrmOrganigramaV3 With {
                .TopLevel = False,
                .AutoSize = True
            }
            Form.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(Form)
            Form.Show()
        End If

        ' Moves focus to the panel that holds the newly shown chart.
        PnlGlobal.Select()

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

        ClsCores.CorFundo_CinzaMenuLateral(BtnArtigos)
        ClsCores.CorFundo_CinzaMenuLateral(BtnFamilias)
        ClsCores.CorFundo_CinzaMenuLateral(BtnLojas)
        ClsCores.CorFundo_CinzaMenuLateral(BtnDepartamentos)
        ClsCores.CorFundo_CinzaMenuLateral(BtnUnidades)
        ClsCores.CorFundo_CinzaMenuLateral(BtnTaxas)
        ClsCores.CorFundo_CinzaMenuLateral(BtnVisualizacao)
        ClsCores.CorFundo_CinzaMenuLateral(BtnImportacaoArtigos)
        ClsCores.CorFundo_CinzaMenuLateral(BtnUtilizadores)
        ClsCores.CorFundo_CinzaMenuLateral(BtnOutros)


        ' Here every menu button gets white text and the grey side-menu background, so no button
        ' is shown as selected.
        ClsCores.CorTextos_Branco(BtnArtigos)
        ClsCores.CorTextos_Branco(BtnFamilias)
        ClsCores.CorTextos_Branco(BtnLojas)
        ClsCores.CorTextos_Branco(BtnDepartamentos)
        ClsCores.CorTextos_Branco(BtnUnidades)
        ClsCores.CorTextos_Branco(BtnTaxas)
        ClsCores.CorTextos_Branco(BtnVisualizacao)
        ClsCores.CorTextos_Branco(BtnImportacaoArtigos)
        ClsCores.CorTextos_Branco(BtnUtilizadores)

        PBEmpresa.BackgroundImage = My.Resources.empresa_16x16
        ClsCores.CorFundo_Cinza(PBEmpresa)
        ClsCores.CorFundo_Cinza(PBAllEmpresas)
        ClsCores.CorTextos_Preto(LblNEmpr)
        ClsCores.CorFundo_Cinza(LblNEmpr)

    End Sub

    ''' <summary>
    ''' Same flow as BtnArtigos_Click, but it loads FrmLojasV2 and highlights BtnLojas.
    ''' </summary>
    Private Sub BtnLojas_Click(sender As Object, e As EventArgs) Handles BtnLojas.Click
        FrmPrincipal.Close()
        CEmpresas()

        Dim nome() As String = {""}
        Dim indice As Integer = 0

        ' Collects the names before removing anything, for the same reason as in BtnArtigos_Click.
        For Each ctrl In PnlGlobal.Controls
            ReDim Preserve nome(indice)
            nome(indice) = ctrl.name
            indice += 1
        Next

        If indice > 0 Then
            For indice = LBound(nome) To UBound(nome)
                If PnlGlobal.Controls.Find(nome(indice), True).Length > 0 Then
                    Dim ctrlRemovido As Control = PnlGlobal.Controls(nome(indice))
                    PnlGlobal.Controls.RemoveByKey(nome(indice))
                    If TypeOf ctrlRemovido Is Form AndAlso Not TypeOf ctrlRemovido Is FrmImportarArtigos Then ctrlRemovido.Dispose()
                End If
            Next
        End If

        ' Both branches build an identical FrmLojasV2, so keep them in step.
        If FormIsOpen(Application.OpenForms, GetType(FrmLojasV2)) Then
            Dim Form As New FrmLojasV2 With {
                .TopLevel = False,
                .AutoSize = True
            }
            Form.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(Form)
            Form.Show()
        Else
            Dim Form As New FrmLojasV2 With {
                .TopLevel = False,
                .AutoSize = True
            }
            Form.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(Form)
            Form.Show()
        End If

        ' The colours set on BtnLojas here are overridden by the red background further down, so
        ' that later call has to stay after this block.
        ClsCores.CorTextos_CinzaMenuLateral(BtnArtigos)
        ClsCores.CorFundo_CinzaMenuLateral(BtnArtigos)
        ClsCores.CorTextos_CinzaMenuLateral(BtnFamilias)
        ClsCores.CorFundo_CinzaMenuLateral(BtnFamilias)
        ClsCores.CorTextos_Branco(BtnLojas)
        ClsCores.CorTextos_Branco(BtnLojasV2)
        ClsCores.CorFundo_PretoMAX(BtnLojas)
        ClsCores.CorFundo_PretoMAX(PnlLojasV2)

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
        ClsCores.CorTextos_CinzaMenuLateral(BtnUtilizadores)
        ClsCores.CorFundo_CinzaMenuLateral(BtnUtilizadores)
        ClsCores.CorTextos_CinzaMenuLateral(BtnOutros)
        ClsCores.CorFundo_CinzaMenuLateral(BtnOutros)


        BtnArtigos.BackgroundImage = My.Resources.artigos_menu_color_50x50
        BtnFamilias.BackgroundImage = My.Resources.familia_menu_color_50x50

        PnlBarraBotoes.Height = BtnLojas.Height
        PnlBarraBotoes.Top = BtnLojas.Top

        ' Only BtnLojas uses the "branco" icon, and the other buttons get their "color" icons.
        BtnLojas.BackgroundImage = My.Resources.loja_menu_branco_50x50
        ClsCores.CorFundo_Vermelho(BtnLojas)
        ClsCores.CorTextos_Branco(BtnLojas)

        BtnDepartamentos.BackgroundImage = My.Resources.departamento_menu_color_50x50
        BtnUnidades.BackgroundImage = My.Resources.unidades_menu_color_50x50
        BtnTaxas.BackgroundImage = My.Resources.taxa_menu_color_50x50
        BtnImportacaoArtigos.BackgroundImage = My.Resources.importar_menu_color
        BtnUtilizadores.BackgroundImage = My.Resources.utilizadores_menu_color_50x50
        BtnOutros.BackgroundImage = My.Resources.outros_menu_color

        ClsCores.CorTextos_CinzaMenuLateral(BtnArtigosV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnFamiliasV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnUnidadesV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnTaxasV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnImportacaoArtigosV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnUtilizadoresV2)

        FrmPrincipal.Close()
    End Sub

    ''' <summary>
    ''' Same flow as BtnArtigos_Click, but it loads FrmUnidadesV2 and highlights BtnUnidades.
    ''' </summary>
    Private Sub BtnUnidades_Click(sender As Object, e As EventArgs) Handles BtnUnidades.Click
        FrmPrincipal.Close()
        CEmpresas()

        Dim nome() As String = {""}
        Dim indice As Integer = 0

        ' Collects the names before removing anything, so the collection is not changed while it
        ' is being enumerated.
        For Each ctrl In PnlGlobal.Controls
            ReDim Preserve nome(indice)
            nome(indice) = ctrl.name
            indice += 1
        Next

        If indice > 0 Then
            For indice = LBound(nome) To UBound(nome)
                If PnlGlobal.Controls.Find(nome(indice), True).Length > 0 Then
                    Dim ctrlRemovido As Control = PnlGlobal.Controls(nome(indice))
                    PnlGlobal.Controls.RemoveByKey(nome(indice))
                    If TypeOf ctrlRemovido Is Form AndAlso Not TypeOf ctrlRemovido Is FrmImportarArtigos Then ctrlRemovido.Dispose()
                End If
            Next
        End If

        ' Both branches build an identical FrmUnidadesV2, so keep them in step.
        If FormIsOpen(Application.OpenForms, GetType(FrmUnidadesV2)) Then
            Dim Form As New FrmUnidadesV2 With {
                .TopLevel = False,
                .AutoSize = True
            }
            Form.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(Form)
            Form.Show()
        Else
            Dim Form As New FrmUnidadesV2 With {
                .TopLevel = False,
                .AutoSize = True
            }
            Form.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(Form)
            Form.Show()
        End If

        ClsCores.CorTextos_CinzaMenuLateral(BtnArtigos)
        ClsCores.CorFundo_CinzaMenuLateral(BtnArtigos)
        ClsCores.CorTextos_CinzaMenuLateral(BtnFamilias)
        ClsCores.CorFundo_CinzaMenuLateral(BtnFamilias)
        ClsCores.CorTextos_CinzaMenuLateral(BtnLojas)
        ClsCores.CorFundo_CinzaMenuLateral(BtnLojas)
        ClsCores.CorTextos_CinzaMenuLateral(BtnDepartamentos)
        ClsCores.CorFundo_CinzaMenuLateral(BtnDepartamentos)
        ClsCores.CorTextos_Branco(BtnUnidades)
        ClsCores.CorTextos_Branco(BtnUnidadesV2)
        ClsCores.CorFundo_PretoMAX(BtnUnidades)
        ClsCores.CorFundo_PretoMAXPNL2(PnlUnidadesV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnTaxas)
        ClsCores.CorFundo_CinzaMenuLateral(BtnTaxas)
        ClsCores.CorTextos_CinzaMenuLateral(BtnVisualizacao)
        ClsCores.CorFundo_CinzaMenuLateral(BtnVisualizacao)
        ClsCores.CorTextos_CinzaMenuLateral(BtnImportacaoArtigos)
        ClsCores.CorFundo_CinzaMenuLateral(BtnImportacaoArtigos)
        ClsCores.CorTextos_CinzaMenuLateral(BtnImportacaoArtigos)
        ClsCores.CorFundo_CinzaMenuLateral(BtnImportacaoArtigos)
        ClsCores.CorTextos_CinzaMenuLateral(BtnUtilizadores)
        ClsCores.CorFundo_CinzaMenuLateral(BtnUtilizadores)
        ClsCores.CorTextos_CinzaMenuLateral(BtnOutros)
        ClsCores.CorFundo_CinzaMenuLateral(BtnOutros)

        ' Moves the indicator bar so it lines up with BtnUnidades.
        PnlBarraBotoes.Height = BtnUnidades.Height
        PnlBarraBotoes.Top = BtnUnidades.Top

        BtnArtigos.BackgroundImage = My.Resources.artigos_menu_color_50x50
        BtnFamilias.BackgroundImage = My.Resources.familia_menu_color_50x50
        BtnLojas.BackgroundImage = My.Resources.loja_menu_color_50x50
        BtnDepartamentos.BackgroundImage = My.Resources.departamento_menu_color_50x50

        ' The "branco" icon and the red background mark BtnUnidades as selected. These come after
        ' the grey reset above so they are not overwritten.
        BtnUnidades.BackgroundImage = My.Resources.unidades_menu_branco_50x50
        ClsCores.CorFundo_Vermelho(BtnUnidades)
        ClsCores.CorTextos_Branco(BtnUnidades)

        BtnTaxas.BackgroundImage = My.Resources.taxa_menu_color_50x50
        BtnVisualizacao.BackgroundImage = My.Resources.visualizacao_menu_color
        BtnImportacaoArtigos.BackgroundImage = My.Resources.importar_menu_color
        BtnUtilizadores.BackgroundImage = My.Resources.utilizadores_menu_color_50x50
        BtnOutros.BackgroundImage = My.Resources.outros_menu_color

        ClsCores.CorTextos_CinzaMenuLateral(BtnArtigosV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnFamiliasV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnLojasV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnDepartamentosV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnTaxasV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnVisualizacaoV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnImportacaoArtigosV2)
        ClsCores.CorTextos_CinzaMenuLateral(BtnUtilizadoresV2)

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
End Class
