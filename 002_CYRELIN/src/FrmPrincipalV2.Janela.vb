Imports System.IO.Compression
Imports System.Data.SqlClient
Partial Public Class FrmPrincipalV2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Logs out in a fixed order: empty the content panel, hide this window, reset and show the
    ''' login form, reload the active operator list, then restore the saved language.
    ''' </summary>
    Private Sub PBTerminarSessao_Click(sender As Object, e As EventArgs) Handles PBTerminarSessao.Click
        'Fecha o separador que a ser aberto
        FrmPrincipal.Close()
        MdlGeral.CEmpresas()

        ' Control names are collected first and removed in a second pass, because removing
        ' children while a For Each walks PnlGlobal.Controls would change the collection
        ' mid-enumeration.
        Dim ControlesNomes() As String = {String.Empty}
        Dim ContadorNomeControles As Integer = 0

        For Each Formulario In PnlGlobal.Controls
            ' Grows the array by one slot per child, so with three children it ends with indices 0
            ' to 2. With no children it keeps its single empty entry and the count stays 0.
            ReDim Preserve ControlesNomes(ContadorNomeControles)
            ControlesNomes(ContadorNomeControles) = Formulario.name
            ContadorNomeControles += 1
        Next

        Dim LimiteInferiorArray As Integer
        Dim LimiteSuperiorArray As Integer
        ' Skips the removal pass when the panel was empty, so the placeholder empty name is never
        ' looked up.
        If ContadorNomeControles > 0 Then
            LimiteInferiorArray = LBound(ControlesNomes)
            LimiteSuperiorArray = UBound(ControlesNomes)

            For ContadorNomeControles = LimiteInferiorArray To LimiteSuperiorArray
                ' RemoveByKey removes one direct child per call. Two children with the same name
                ' are listed twice, so each is removed in turn. Hover submenu panels that were
                ' moved into PnlGlobal are removed here as well, and return on the next hover.
                Dim TesteNome() As Control = PnlGlobal.Controls.Find(ControlesNomes(ContadorNomeControles), True)
                If TesteNome.Length > 0 Then
                    Dim ctrlRemovido As Control = PnlGlobal.Controls(ControlesNomes(ContadorNomeControles))
                    PnlGlobal.Controls.RemoveByKey(ControlesNomes(ContadorNomeControles))
                    If TypeOf ctrlRemovido Is Form AndAlso Not TypeOf ctrlRemovido Is FrmImportarArtigos Then ctrlRemovido.Dispose()
                End If
            Next
        End If

        ' Hide rather than Close: closing this form raises FormClosing, which would show the quit
        ' confirmation instead of logging out.
        Me.Hide()
        FrmPrincipal.Close()
        FrmLoginV2.Show()
        ' The password box gets focus and is emptied so the next operator starts with a blank
        ' field.
        FrmLoginV2.TxtPassword.Select()
        FrmLoginV2.TxtPassword.Text = ""
        FrmLoginV2.DGVUtilizadores.ColumnHeadersVisible = False

        Dim StrDadosOp As String = "OPERADORES"
        Dim StrBaseDados As String = ClsLigacaoSql.StrQueryLig
        ' Lists only operators with ACTIVOOP = 1. NOLOCK reads without waiting on other
        ' transactions' locks, so rows still being written can appear.
        Dim StrQuery As String = "SELECT IMAGEM, CODOP FROM " & StrDadosOp & " WITH (NOLOCK) WHERE ACTIVOOP = 1"
        Dim SqlLigacao As New SqlConnection(StrBaseDados)
        Dim DstQShortcuts As New DataSet
        Dim DttQShortcuts As DataTable
        Try
            SqlLigacao.Open()


            Dim SqlCmd As New SqlCommand(StrQuery, SqlLigacao)
            Dim SqlAdaptador As New SqlDataAdapter(SqlCmd)
            Dim sqlBuilder As New SqlCommandBuilder(SqlAdaptador)
            ' The DataSet table is given the same name as the SQL table, which is the key used to read
            ' it back below.
            SqlAdaptador.Fill(DstQShortcuts, StrDadosOp)
            DttQShortcuts = DstQShortcuts.Tables(StrDadosOp)
        Finally
            ' The DataSet holds its own copy of the rows, so the connection can be closed before the
            ' grid is bound.
            SqlLigacao.Close()
            SqlLigacao.Dispose()
        End Try

        ' The grid shows both returned columns, IMAGEM and CODOP, read-only with whole-row
        ' selection.
        FrmLoginV2.DGVUtilizadores.DataSource = (DstQShortcuts.Tables(StrDadosOp))
        FrmLoginV2.DGVUtilizadores.ReadOnly = True
        FrmLoginV2.DGVUtilizadores.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        FrmLoginV2.DGVUtilizadores.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        FrmLoginV2.DGVUtilizadores.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        FrmLoginV2.DGVUtilizadores.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
        FrmLoginV2.DGVUtilizadores.AllowUserToResizeRows = False

        'Traduções
        Select Case (IdiomaUser(LblBemVindo.Text))

            Case "pt_PT"
                ' Save persists the choice so the next start uses it. Traducoes runs after the
                ' setting changes so the texts follow the new language.
                My.Settings.Linguagem = "pt-PT"
                My.Settings.Save()
                ClsIdioma.Traducoes("")
            Case "es_ES"
                My.Settings.Linguagem = "es-ES"
                My.Settings.Save()
                ClsIdioma.Traducoes("")
            Case "fr_FR"
                My.Settings.Linguagem = "fr-FR"
                My.Settings.Save()
                ClsIdioma.Traducoes("")
            Case "en_GB"
                My.Settings.Linguagem = "en-GB"
                My.Settings.Save()
                ClsIdioma.Traducoes("")
            Case "de_DE"
                My.Settings.Linguagem = "de-DE"
                My.Settings.Save()
                ClsIdioma.Traducoes("")

            Case Else
                My.Settings.Linguagem = "pt-PT"
                My.Settings.Save()
                ClsIdioma.Traducoes("")
        End Select
    End Sub

    ''' <summary>
    ''' Expands the side menu from its collapsed width to full width and switches the buttons to
    ''' labelled mode.
    ''' </summary>
    Private Sub PBMax_Click(sender As Object, e As EventArgs) Handles PBMax.Click

        ' Header controls are hidden during the animation so they are not redrawn at every
        ' intermediate width.
        PBLogout.Visible = False
        PBMaximizar.Visible = False
        PBAvisos.Visible = False
        PBConfiguracoes.Visible = False
        PBMinimizar.Visible = False
        LblUserName.Visible = False
        LblBemVindo.Visible = False
        PBFoto.Visible = False
        PBTerminarSessao.Visible = False
        Application.DoEvents()
        ' Only runs from exactly 60. Steps of 60 reach 240 in three passes (120, 180, 240), and
        ' the content panel grows by the same 180 in total. Any other starting width would never
        ' equal 240 exactly, so this check keeps the loop finite.
        If PnlEsquerdo.Width = 60 Then
            While (PnlEsquerdo.Width <> 240)
                ' DoEvents lets each intermediate width paint, which is what makes the growth
                ' visible as an animation.
                Application.DoEvents()
                PnlEsquerdo.Width = PnlEsquerdo.Width + 60
                PnlGlobal.Width = PnlGlobal.Width + 60
                Application.DoEvents()
            End While
        End If

        Application.DoEvents()

        PBMax.Visible = False
        LblUserName.Visible = True
        LblBemVindo.Visible = True
        PBFoto.Visible = True
        PBTerminarSessao.Visible = True

        PBLogo.Visible = False
        PBLogoTexto.Visible = True
        PBFoto.Left = 4
        ' Every menu button is set to the expanded width of 240 so it fills the widened panel.
        BtnArtigos.Width = 240
        BtnArtigos.Height = 50

        BtnFamilias.Width = 240
        BtnFamilias.Height = 50

        BtnLojas.Width = 240
        BtnLojas.Height = 50

        BtnDepartamentos.Width = 240
        BtnDepartamentos.Height = 50

        BtnUnidades.Width = 240
        BtnUnidades.Height = 50

        BtnTaxas.Width = 240
        BtnTaxas.Height = 50

        BtnVisualizacao.Width = 240
        BtnVisualizacao.Height = 50

        BtnImportacaoArtigos.Width = 240
        BtnImportacaoArtigos.Height = 50

        BtnOutros.Width = 240
        BtnOutros.Height = 50

        BtnUtilizadores.Width = 240
        BtnUtilizadores.Height = 50

        'Botões

        BtnArtigos.Text = "                 " & Traducoes("Artigos")
        ' All buttons use the same run of leading spaces so the translated labels start at one
        ' shared offset past the icon.
        BtnFamilias.Text = "                 " & Traducoes("Famílias")
        BtnLojas.Text = "                 " & Traducoes("Lojas")
        BtnDepartamentos.Text = "                 " & Traducoes("Departamentos")
        BtnUnidades.Text = "                 " & Traducoes("Unidades")
        BtnTaxas.Text = "                 " & Traducoes("Taxas")
        BtnVisualizacao.Text = "                 " & Traducoes("Visualização")
        BtnImportacaoArtigos.Text = "                 " & Traducoes("Importar")
        BtnUtilizadores.Text = "                 " & Traducoes("Utilizadores")
        BtnOutros.Text = "                 " & Traducoes("Outros")

    End Sub

    ''' <summary>
    ''' Each hover handler moves the highlight bar onto the hovered button. Submenu panels appear
    ''' only while the menu is collapsed to 60, and exactly one of them is visible at a time.
    ''' </summary>
    Private Sub BtnArtigos_MouseHover(sender As Object, e As EventArgs) Handles BtnArtigos.MouseHover
        PnlBarraBotoes.Height = BtnArtigos.Height
        PnlBarraBotoes.Top = BtnArtigos.Top
        BtnArtigos.Cursor = Cursors.Hand

        If PnlEsquerdo.Width = 60 Then
            PnlArtigosV2.Visible = True
            PnlFamiliasV2.Visible = False
            PnlLojasV2.Visible = False
            PnlDepartamentosV2.Visible = False
            PnlUnidadesV2.Visible = False
            PnlTaxasV2.Visible = False
            PnlVisualizacaoV2.Visible = False
            PnlImportacaoArtigosV2.Visible = False
            PnlUtilizadoresV2.Visible = False
            PnlOutrosV2.Visible = False

            ' Adding the panel to PnlGlobal makes PnlGlobal its parent, since a control has only
            ' one. BringToFront then draws it over any form docked there.
            PnlGlobal.Controls.Add(PnlArtigosV2)
            PnlArtigosV2.BringToFront()
        End If
    End Sub

    Private Sub BtnFamilias_MouseHover(sender As Object, e As EventArgs) Handles BtnFamilias.MouseHover
        PnlBarraBotoes.Height = BtnFamilias.Height
        PnlBarraBotoes.Top = BtnFamilias.Top
        BtnFamilias.Cursor = Cursors.Hand

        If PnlEsquerdo.Width = 60 Then
            PnlArtigosV2.Visible = False
            PnlFamiliasV2.Visible = True
            PnlLojasV2.Visible = False
            PnlDepartamentosV2.Visible = False
            PnlUnidadesV2.Visible = False
            PnlTaxasV2.Visible = False
            PnlVisualizacaoV2.Visible = False
            PnlImportacaoArtigosV2.Visible = False
            PnlUtilizadoresV2.Visible = False
            PnlOutrosV2.Visible = False

            PnlGlobal.Controls.Add(PnlFamiliasV2)
            PnlFamiliasV2.BringToFront()
        End If
    End Sub

    Private Sub BtnLojas_MouseHover(sender As Object, e As EventArgs) Handles BtnLojas.MouseHover
        PnlBarraBotoes.Height = BtnLojas.Height
        PnlBarraBotoes.Top = BtnLojas.Top
        BtnLojas.Cursor = Cursors.Hand

        If PnlEsquerdo.Width = 60 Then
            PnlArtigosV2.Visible = False
            PnlFamiliasV2.Visible = False
            PnlLojasV2.Visible = True
            PnlDepartamentosV2.Visible = False
            PnlUnidadesV2.Visible = False
            PnlTaxasV2.Visible = False
            PnlVisualizacaoV2.Visible = False
            PnlImportacaoArtigosV2.Visible = False
            PnlUtilizadoresV2.Visible = False
            PnlOutrosV2.Visible = False

            PnlGlobal.Controls.Add(PnlLojasV2)
            PnlLojasV2.BringToFront()
        End If
    End Sub

    Private Sub BtnDepartamentos_MouseHover(sender As Object, e As EventArgs) Handles BtnDepartamentos.MouseHover
        PnlBarraBotoes.Height = BtnDepartamentos.Height
        PnlBarraBotoes.Top = BtnDepartamentos.Top
        BtnDepartamentos.Cursor = Cursors.Hand

        If PnlEsquerdo.Width = 60 Then
            PnlArtigosV2.Visible = False
            PnlFamiliasV2.Visible = False
            PnlLojasV2.Visible = False
            PnlDepartamentosV2.Visible = True
            PnlUnidadesV2.Visible = False
            PnlTaxasV2.Visible = False
            PnlVisualizacaoV2.Visible = False
            PnlImportacaoArtigosV2.Visible = False
            PnlUtilizadoresV2.Visible = False
            PnlOutrosV2.Visible = False

            PnlGlobal.Controls.Add(PnlDepartamentosV2)
            PnlDepartamentosV2.BringToFront()
        End If
    End Sub

    Private Sub BtnUnidades_MouseHover(sender As Object, e As EventArgs) Handles BtnUnidades.MouseHover
        PnlBarraBotoes.Height = BtnUnidades.Height
        PnlBarraBotoes.Top = BtnUnidades.Top
        BtnUnidades.Cursor = Cursors.Hand

        If PnlEsquerdo.Width = 60 Then
            PnlArtigosV2.Visible = False
            PnlFamiliasV2.Visible = False
            PnlLojasV2.Visible = False
            PnlDepartamentosV2.Visible = False
            PnlUnidadesV2.Visible = True
            PnlTaxasV2.Visible = False
            PnlVisualizacaoV2.Visible = False
            PnlImportacaoArtigosV2.Visible = False
            PnlUtilizadoresV2.Visible = False
            PnlOutrosV2.Visible = False

            PnlGlobal.Controls.Add(PnlUnidadesV2)
            PnlUnidadesV2.BringToFront()
        End If
    End Sub

    Private Sub BtnTaxas_MouseHover(sender As Object, e As EventArgs) Handles BtnTaxas.MouseHover
        PnlBarraBotoes.Height = BtnTaxas.Height
        PnlBarraBotoes.Top = BtnTaxas.Top
        BtnTaxas.Cursor = Cursors.Hand

        If PnlEsquerdo.Width = 60 Then
            PnlArtigosV2.Visible = False
            PnlFamiliasV2.Visible = False
            PnlLojasV2.Visible = False
            PnlDepartamentosV2.Visible = False
            PnlUnidadesV2.Visible = False
            PnlTaxasV2.Visible = True
            PnlVisualizacaoV2.Visible = False
            PnlImportacaoArtigosV2.Visible = False
            PnlUtilizadoresV2.Visible = False
            PnlOutrosV2.Visible = False

            PnlGlobal.Controls.Add(PnlTaxasV2)
            PnlTaxasV2.BringToFront()
        End If
    End Sub

    Private Sub BtnVisualizacao_MouseHover(sender As Object, e As EventArgs) Handles BtnVisualizacao.MouseHover
        PnlBarraBotoes.Height = BtnVisualizacao.Height
        PnlBarraBotoes.Top = BtnVisualizacao.Top
        BtnVisualizacao.Cursor = Cursors.Hand

        If PnlEsquerdo.Width = 60 Then
            PnlArtigosV2.Visible = False
            PnlFamiliasV2.Visible = False
            PnlLojasV2.Visible = False
            PnlDepartamentosV2.Visible = False
            PnlUnidadesV2.Visible = False
            PnlTaxasV2.Visible = False
            PnlImportacaoArtigosV2.Visible = False
            PnlVisualizacaoV2.Visible = True
            PnlUtilizadoresV2.Visible = False
            PnlOutrosV2.Visible = False

            PnlGlobal.Controls.Add(PnlVisualizacaoV2)
            PnlVisualizacaoV2.BringToFront()
        End If
    End Sub

    Private Sub BtnImportacaoArtigos_MouseHover(sender As Object, e As EventArgs) Handles BtnImportacaoArtigos.MouseHover
        PnlBarraBotoes.Height = BtnImportacaoArtigos.Height
        PnlBarraBotoes.Top = BtnImportacaoArtigos.Top
        BtnImportacaoArtigos.Cursor = Cursors.Hand

        If PnlEsquerdo.Width = 60 Then
            PnlArtigosV2.Visible = False
            PnlFamiliasV2.Visible = False
            PnlLojasV2.Visible = False
            PnlDepartamentosV2.Visible = False
            PnlUnidadesV2.Visible = False
            PnlTaxasV2.Visible = False
            PnlVisualizacaoV2.Visible = False
            PnlImportacaoArtigosV2.Visible = True
            PnlUtilizadoresV2.Visible = False
            PnlOutrosV2.Visible = False

            PnlGlobal.Controls.Add(PnlImportacaoArtigosV2)
            PnlImportacaoArtigosV2.BringToFront()
        End If
    End Sub

    Private Sub BtnUtilizadores_MouseHover(sender As Object, e As EventArgs) Handles BtnUtilizadores.MouseHover
        PnlBarraBotoes.Height = BtnUtilizadores.Height
        PnlBarraBotoes.Top = BtnUtilizadores.Top
        BtnUtilizadores.Cursor = Cursors.Hand

        If PnlEsquerdo.Width = 60 Then
            PnlArtigosV2.Visible = False
            PnlFamiliasV2.Visible = False
            PnlLojasV2.Visible = False
            PnlDepartamentosV2.Visible = False
            PnlUnidadesV2.Visible = False
            PnlTaxasV2.Visible = False
            PnlVisualizacaoV2.Visible = False
            PnlImportacaoArtigosV2.Visible = False
            PnlUtilizadoresV2.Visible = True
            PnlOutrosV2.Visible = False

            PnlGlobal.Controls.Add(PnlUtilizadoresV2)
            PnlUtilizadoresV2.BringToFront()
        End If
    End Sub

    Private Sub BtnOutros_MouseHover(sender As Object, e As EventArgs) Handles BtnOutros.MouseHover
        PnlBarraBotoes.Height = BtnOutros.Height
        PnlBarraBotoes.Top = BtnOutros.Top
        BtnOutros.Cursor = Cursors.Hand

        If PnlEsquerdo.Width = 60 Then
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

            PnlGlobal.Controls.Add(PnlOutrosV2)
            PnlOutrosV2.BringToFront()
        End If

    End Sub

    ''' <summary>
    ''' Empties the content panel the same way logout does, then embeds a new families form and
    ''' marks Famílias as the active menu entry.
    ''' </summary>
    Private Sub BtnFamilias_Click(sender As Object, e As EventArgs) Handles BtnFamilias.Click
        'Fecha o separador que a ser aberto
        FrmPrincipal.Close()
        MdlGeral.CEmpresas()
        Dim ControlesNomes() As String = {String.Empty}
        Dim ContadorNomeControles As Integer = 0

        For Each Formulario In PnlGlobal.Controls
            ReDim Preserve ControlesNomes(ContadorNomeControles)
            ControlesNomes(ContadorNomeControles) = Formulario.name
            ContadorNomeControles += 1
        Next

        Dim LimiteInferiorArray As Integer
        Dim LimiteSuperiorArray As Integer
        If ContadorNomeControles > 0 Then
            LimiteInferiorArray = LBound(ControlesNomes)
            LimiteSuperiorArray = UBound(ControlesNomes)

            For ContadorNomeControles = LimiteInferiorArray To LimiteSuperiorArray
                Dim TesteNome() As Control = PnlGlobal.Controls.Find(ControlesNomes(ContadorNomeControles), True)
                If TesteNome.Length > 0 Then
                    Dim ctrlRemovido As Control = PnlGlobal.Controls(ControlesNomes(ContadorNomeControles))
                    PnlGlobal.Controls.RemoveByKey(ControlesNomes(ContadorNomeControles))
                    If TypeOf ctrlRemovido Is Form AndAlso Not TypeOf ctrlRemovido Is FrmImportarArtigos Then ctrlRemovido.Dispose()
                End If
            Next
        End If
        If FormIsOpen(Application.OpenForms, GetType(FrmFamiliasV3)) Then
            ' TopLevel must be False before the form is added to a panel, because Windows Forms
            ' rejects a top-level form as a child control. Dock Fill makes it follow the panel's
            ' size.
            Dim FrmOpen As New FrmFamiliasV3 With {.TopLevel = False, .AutoSize = True}
            FrmOpen.Dock = DockStyle.Fill 'formato maximizar
            PnlGlobal.Controls.Add(FrmOpen)
            FrmOpen.Show()
        Else
            Dim FrmOpen As New FrmFamiliasV3 With {.TopLevel = False, .AutoSize = True}
            FrmOpen.Dock = DockStyle.Fill 'formato maximizar
            PnlGlobal.Controls.Add(FrmOpen)
            FrmOpen.Show()
        End If
        'Cores dos botões
        CorTextos_CinzaMenuLateral(BtnArtigos)
        CorFundo_CinzaMenuLateral(BtnArtigos)
        CorTextos_Branco(BtnFamilias)
        CorTextos_Branco(BtnFamiliasV2)
        CorFundo_PretoMAX(BtnFamilias)
        CorFundo_PretoMAX(PnlFamiliasV2)
        CorTextos_CinzaMenuLateral(BtnLojas)
        CorFundo_CinzaMenuLateral(BtnLojas)
        CorTextos_CinzaMenuLateral(BtnDepartamentos)
        CorFundo_CinzaMenuLateral(BtnDepartamentos)
        CorTextos_CinzaMenuLateral(BtnUnidades)
        CorFundo_CinzaMenuLateral(BtnUnidades)
        CorTextos_CinzaMenuLateral(BtnTaxas)
        CorFundo_CinzaMenuLateral(BtnTaxas)
        CorTextos_CinzaMenuLateral(BtnVisualizacao)
        CorFundo_CinzaMenuLateral(BtnVisualizacao)
        CorTextos_CinzaMenuLateral(BtnImportacaoArtigos)
        CorFundo_CinzaMenuLateral(BtnImportacaoArtigos)
        CorTextos_CinzaMenuLateral(BtnImportacaoArtigos)
        CorFundo_CinzaMenuLateral(BtnImportacaoArtigos)
        CorTextos_CinzaMenuLateral(BtnUtilizadores)
        CorFundo_CinzaMenuLateral(BtnUtilizadores)
        CorTextos_CinzaMenuLateral(BtnOutros)
        CorFundo_CinzaMenuLateral(BtnOutros)
        CorTextos_CinzaMenuLateral(BtnOutros)
        CorFundo_CinzaMenuLateral(BtnOutros)

        ' The inactive entries get their colour icons back, and the active one gets its white icon
        ' to match the white text.
        BtnArtigos.BackgroundImage = My.Resources.artigos_menu_color_50x50
        BtnFamilias.BackgroundImage = My.Resources.familia_menu_branco_50x50
        ' This later call sets the background after CorFundo_PretoMAX above, so the active button
        ' ends with this colour.
        CorFundo_Vermelho(BtnFamilias)
        CorTextos_Branco(BtnFamilias)
        BtnLojas.BackgroundImage = My.Resources.loja_menu_color_50x50
        BtnDepartamentos.BackgroundImage = My.Resources.departamento_menu_color_50x50
        BtnUnidades.BackgroundImage = My.Resources.unidades_menu_color_50x50
        BtnTaxas.BackgroundImage = My.Resources.taxa_menu_color_50x50
        BtnVisualizacao.BackgroundImage = My.Resources.visualizacao_menu_color
        BtnImportacaoArtigos.BackgroundImage = My.Resources.importar_menu_color
        BtnOutros.BackgroundImage = My.Resources.outros_menu_color
        BtnUtilizadores.BackgroundImage = My.Resources.utilizadores_menu_color_50x50

        ' The highlight bar is aligned to the active button, not to the last hovered one.
        PnlBarraBotoes.Height = BtnFamilias.Height
        PnlBarraBotoes.Top = BtnFamilias.Top

        CorTextos_CinzaMenuLateral(BtnArtigosV2)
        CorTextos_CinzaMenuLateral(BtnLojasV2)
        CorTextos_CinzaMenuLateral(BtnDepartamentosV2)
        CorTextos_CinzaMenuLateral(BtnUnidadesV2)
        CorTextos_CinzaMenuLateral(BtnTaxasV2)
        CorTextos_CinzaMenuLateral(BtnVisualizacaoV2)
        CorTextos_CinzaMenuLateral(BtnImportacaoArtigosV2)
        CorTextos_CinzaMenuLateral(BtnUtilizadoresV2)

        'Empresas/Outros
        PBEmpresa.BackgroundImage = My.Resources.empresa_16x16
        CorFundo_Cinza(PBEmpresa)
        CorFundo_Cinza(PBAllEmpresas)
        CorTextos_Preto(LblNEmpr)
        CorFundo_Cinza(LblNEmpr)
        PBHome.Image = My.Resources.home_dark
        CorFundo_Cinza(PBHome)
        PBConfig.Image = My.Resources.Config_dark
        CorFundo_Cinza(PBConfig)

        FrmPrincipal.Close()
    End Sub

    Private Sub PBMaximizar_Click(sender As Object, e As EventArgs) Handles PBMaximizar.Click
        WindowState = FormWindowState.Maximized
        WindowState = FormWindowState.Maximized

        ' The restore icon replaces the maximize icon so only the applicable action is offered.
        PBMaximizar.Visible = False
        PBRestaurar.Visible = True
    End Sub


    ''' <summary>
    ''' Runs on every close of this form, including Close calls made from code. That is why logout
    ''' hides the window instead of closing it.
    ''' </summary>
    Private Sub FrmPrincipalV2_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The window is dimmed while the modal confirmation is open, and set back to full opacity
        ' whenever closing is cancelled.
        Opacity = 0.8
        Dim Result As DialogResult = FrmFecharSoftware.ShowDialog()

        ' Only Yes lets the form close. No and any other result, such as the dialog being
        ' dismissed, keep it open.
        If Result = DialogResult.Yes Then
            e.Cancel = False
        ElseIf Result = DialogResult.No Then
            e.Cancel = True
            Me.Opacity = 1
        Else
            e.Cancel = True
            Opacity = 1
        End If
    End Sub
    Private Sub FrmPrincipal_Resize(sender As Object, e As EventArgs) Handles Me.Resize

    End Sub
End Class
