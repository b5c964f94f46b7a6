Imports System.Drawing.Drawing2D
Imports System.IO

Partial Public Class FrmPrincipalV2
    Inherits System.Windows.Forms.Form

    Public WithEvents LblEspeciais As Label
    Public WithEvents LblIsencoes As Label
    Public WithEvents LblCBarras As Label
    Public WithEvents LblIngredientes As Label
    Public WithEvents LblUtilizadores As Label

    ''' <summary>
    ''' Load order matters: the sidebar is widened to 240 and the company chart is embedded only
    ''' after the labels, colours and company list are set.
    ''' </summary>
    Private Sub FrmPrincipalV2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '=> TRADUÇÕES
        LblBemVindo.Text = My.Settings.NomeLogin.ToUpper
        LblUserName.Text = ClsIdioma.Traducoes("Utilizador")
        LblSair.Text = ClsIdioma.Traducoes("Sair")
        ' The fixed run of spaces puts every translated sidebar caption at the same offset,
        ' whatever its length.
        BtnArtigos.Text = "                 " + ClsIdioma.Traducoes("Artigos")
        BtnFamilias.Text = "                 " + ClsIdioma.Traducoes("Famílias")
        BtnLojas.Text = "                 " + ClsIdioma.Traducoes("Lojas")
        BtnDepartamentos.Text = "                 " + ClsIdioma.Traducoes("Departamentos")
        BtnUnidades.Text = "                 " + ClsIdioma.Traducoes("Unidades")
        BtnTaxas.Text = "                 " + ClsIdioma.Traducoes("Taxas")
        BtnUtilizadores.Text = "                 " + ClsIdioma.Traducoes("Utilizadores")
        BtnVisualizacao.Text = "                 " + ClsIdioma.Traducoes("Visualização")
        BtnImportacaoArtigos.Text = "                 " + ClsIdioma.Traducoes("Importar")
        BtnOutros.Text = "                 " + ClsIdioma.Traducoes("Outros")
        LblAtalhosOcultos.Text = ClsIdioma.Traducoes("Atalhos/Ocultos")
        LblStocks.Text = ClsIdioma.Traducoes("Stocks")
        LblTarefas.Text = ClsIdioma.Traducoes("Tarefas")
        LblVendedores.Text = ClsIdioma.Traducoes("Vendedores")
        LblMapas.Text = ClsIdioma.Traducoes("Mapas")
        LblModoPagamento.Text = ClsIdioma.Traducoes("Modo de Pagamento")
        LblPrecos.Text = ClsIdioma.Traducoes("Preços")
        LblPromocoes.Text = ClsIdioma.Traducoes("Promocoes")
        LblDocumentos.Text = ClsIdioma.Traducoes("Documentos")
        LblCartoes.Text = ClsIdioma.Traducoes("Cartões")
        LblFornecedores.Text = ClsIdioma.Traducoes("Fornecedores")
        LblNutrientes.Text = ClsIdioma.Traducoes("Nutrientes")
        LblClientes.Text = ClsIdioma.Traducoes("Clientes")
        LblOperadores.Text = ClsIdioma.Traducoes("Operadores")
        LblEspeciais.Text = ClsIdioma.Traducoes("Especiais")
        LblUtilizadores.Text = ClsIdioma.Traducoes("Utilizadores")
        LblCBarras.Text = ClsIdioma.Traducoes("Códigos de Barras")
        LblIsencoes.Text = ClsIdioma.Traducoes("Isenções")
        LblIngredientes.Text = ClsIdioma.Traducoes("Ingredientes")
        BtnArtigosV2.Text = ClsIdioma.Traducoes("Artigos")
        BtnFamiliasV2.Text = ClsIdioma.Traducoes("Famílias")
        BtnLojasV2.Text = ClsIdioma.Traducoes("Lojas")
        BtnDepartamentosV2.Text = ClsIdioma.Traducoes("Departamentos")
        BtnUnidadesV2.Text = ClsIdioma.Traducoes("Unidades")
        BtnTaxasV2.Text = ClsIdioma.Traducoes("Taxas")
        BtnVisualizacaoV2.Text = ClsIdioma.Traducoes("Visualização")
        BtnImportacaoArtigosV2.Text = ClsIdioma.Traducoes("Importar")
        BtnUtilizadoresV2.Text = ClsIdioma.Traducoes("Utilizadores")
        LblEmpr.Text = ClsIdioma.Traducoes("Empresa")
        LblNEmpr.Text = ClsIdioma.Traducoes("Empresas")

        LblEmpresaNome.Text = MdlGeral.Get_Nome1()

        LblMenu.Text = ClsIdioma.Traducoes("Menu").ToUpper

        'CORES

        ClsCores.CorFundo_Vermelho(PnlBarraBotoes)
        ClsCores.CorFundo_CinzaEscuro(PnlEsquerdo)
        ClsCores.CorFundo_PretoMAX(PBBaixo)
        ClsCores.CorFundo_PretoMAX(pnlLicenca)

        ''CANTOS

        ClsRoundObjetos.ArredondaObjetos(PnlArtigosV2)
        ClsRoundObjetos.ArredondaObjetos(PnlFamiliasV2)
        ClsRoundObjetos.ArredondaObjetos(PnlLojasV2)
        ClsRoundObjetos.ArredondaObjetos(PnlDepartamentosV2)
        ClsRoundObjetos.ArredondaObjetos(PnlUnidadesV2)
        ClsRoundObjetos.ArredondaObjetos(PnlTaxasV2)
        ClsRoundObjetos.ArredondaObjetos(PnlVisualizacaoV2)
        ClsRoundObjetos.ArredondaObjetos(PnlImportacaoArtigosV2)
        ClsRoundObjetos.ArredondaObjetos(PnlUtilizadoresV2)

        ClsRoundObjetos.ArredondaObjetos(PBEmpresa)

        ClsRoundObjetos.ArredondaObjetos(PBHome)
        ClsRoundObjetos.ArredondaObjetos(PBConfig)
        ClsRoundObjetos.ArredondaObjetos(PBAllEmpresas)

        ClsCores.CorTextos_Branco(BtnArtigos)
        ClsCores.CorTextos_Branco(BtnFamilias)
        ClsCores.CorTextos_Branco(BtnLojas)
        ClsCores.CorTextos_Branco(BtnDepartamentos)
        ClsCores.CorTextos_Branco(BtnUnidades)
        ClsCores.CorTextos_Branco(BtnTaxas)
        ClsCores.CorTextos_Branco(BtnVisualizacao)
        ClsCores.CorTextos_Branco(BtnImportacaoArtigos)
        ClsCores.CorTextos_Branco(BtnOutros)
        ClsCores.CorTextos_Branco(BtnUtilizadores)

        '==> FOTO DO UTILIZADOR REDONDA


        Dim path As New Drawing2D.GraphicsPath()
        ' The ellipse takes PBFoto's size at load, so if the picture box is resized later the
        ' circular region will not follow.
        path.AddEllipse(0, 0, PBFoto.Width, PBFoto.Height)
        PBFoto.Region = New Region(path)

        ' ==> GERAR EMPRESAS

        Dim TabelaEmp = "EMPRESAS"
        Dim SQLConnL1 As New SqlClient.SqlConnection
        SQLConnL1.ConnectionString = ClsLigacaoSql.StrQueryLig
        SQLConnL1.Open()

        ' Companies are added in CODEMPRESA order. NOLOCK means uncommitted rows can appear in the
        ' list.
        Dim sqlquery23 = "SELECT * FROM " & TabelaEmp & " WITH(NOLOCK) ORDER BY CODEMPRESA ASC "
        Dim MySQLCommandvt1 As New SqlClient.SqlCommand(sqlquery23, SQLConnL1)
        Dim myreadervt2 As SqlClient.SqlDataReader = MySQLCommandvt1.ExecuteReader

        ' The number of reads comes from MdlGeral.TotalEmpresas, not from the reader. HasRows only
        ' says the result had at least one row, so this relies on TotalEmpresas not exceeding the
        ' rows returned.
        For i As Integer = 1 To MdlGeral.TotalEmpresas()
            If myreadervt2.HasRows Then

                myreadervt2.Read()

                CmbEmpresas.Items.Add(myreadervt2("NomeEmpresa"))

            End If
        Next
        ' Closing the connection also ends the open reader.
        SQLConnL1.Close()

        'DEFINE UMA PARA ESTAR ESCOLHIDA)

        If CmbEmpresas.Items.Count > 0 Then

            Dim TabelaEmpz = "EMPRESAS"
            Dim SQLConnL1z As New SqlClient.SqlConnection
            SQLConnL1z.ConnectionString = ClsLigacaoSql.StrQueryLig
            SQLConnL1z.Open()

            ' TOP 1 picks a single row even if several are flagged as current.
            Dim sqlqueryzuy = "SELECT TOP 1 * FROM " & TabelaEmpz & " WITH(NOLOCK) WHERE EMPRESAATUAL = 1"
            Dim MySQLCommandvt1zuy As New SqlClient.SqlCommand(sqlqueryzuy, SQLConnL1z)
            Dim myreadervt2zuy As SqlClient.SqlDataReader = MySQLCommandvt1zuy.ExecuteReader

            If myreadervt2zuy.HasRows Then

                myreadervt2zuy.Read()

                ' The combo shows the company by its NomeEmpresa text, so this name should match
                ' one of the items added above.
                CmbEmpresas.Text = myreadervt2zuy("NomeEmpresa")

            End If

            SQLConnL1z.Close()

        End If

        ' The title carries the file version plus FREE or PRO. FREE also hides BtnOutros and
        ' Panel35.
        If My.Settings.VrsFREE Then

            Me.Text = "CYRELIN - V." + ClsIdioma.FileVersion + " | FREE"
            BtnOutros.Visible = False
            Panel35.Visible = False

        Else

            Me.Text = "CYRELIN - V." + ClsIdioma.FileVersion + " | PRO"
            BtnOutros.Visible = True
            Panel35.Visible = True

        End If

        ' The highlight bar starts level with BtnArtigos, matching its height and top.
        PnlBarraBotoes.Height = BtnArtigos.Height
        PnlBarraBotoes.Top = BtnArtigos.Top

        ' 240 is the expanded sidebar width. TimerRelogio_Tick treats 60 as the collapsed width.
        PnlEsquerdo.Width = 240

        ' Both branches do the same thing, so the chart is always created and embedded whatever
        ' FormIsOpen returns.
        If MdlGeral.FormIsOpen(System.Windows.Forms.Application.OpenForms, GetType(FrmOrganigramaV3)) Then

            Dim FormToOpen As New FrmOrganigramaV3

            'Carrega o Organigrama de Base

            FormToOpen.TopLevel = False
            FormToOpen.AutoSize = True
            FormToOpen.Dock = DockStyle.Fill

            PnlGlobal.Controls.Add(FormToOpen)

            FormToOpen.Show()

        Else

            Dim FormToOpen5 As New FrmOrganigramaV3

            'Carrega o Organigrama de Base

            FormToOpen5.TopLevel = False
            FormToOpen5.AutoSize = True
            FormToOpen5.Dock = DockStyle.Fill

            PnlGlobal.Controls.Add(FormToOpen5)

            FormToOpen5.Show()

        End If

        '' CONTROLO BARRA LATERAL

        PBLogo.Visible = False
        PBLogoTexto.Visible = True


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

        ClsCores.CorTextos_CinzaMenuLateral(BtnUtilizadores)
        ClsCores.CorFundo_CinzaMenuLateral(BtnUtilizadores)

        ClsCores.CorTextos_CinzaMenuLateral(BtnOutros)
        ClsCores.CorFundo_CinzaMenuLateral(BtnOutros)

        BtnArtigos.BackgroundImage = My.Resources.Resources.artigos_menu_color_50x50
        BtnFamilias.BackgroundImage = My.Resources.Resources.familia_menu_color_50x50
        BtnLojas.BackgroundImage = My.Resources.Resources.loja_menu_color_50x50
        BtnDepartamentos.BackgroundImage = My.Resources.Resources.departamento_menu_color_50x50
        BtnUnidades.BackgroundImage = My.Resources.Resources.unidades_menu_color_50x50
        BtnTaxas.BackgroundImage = My.Resources.Resources.taxa_menu_branco_50x50
        BtnVisualizacao.BackgroundImage = My.Resources.Resources.visualizacao_menu_color
        BtnUtilizadores.BackgroundImage = My.Resources.Resources.utilizadores_menu_color_50x50
        BtnOutros.BackgroundImage = My.Resources.Resources.outros_menu_color


        '' CASO ESTEJA MARCADADO DEMONSTRAÇÕES

        If My.Settings.ChkDemo = True Then
            FrmImportarArtigos.ChkAuto.Visible = True
            FrmImportarArtigos.RSTarefa.Visible = True

            FrmImportarArtigos.PBChkVer.Visible = True
            FrmImportarArtigos.LblIndicatempo.Visible = True

            FrmImportarArtigos.ChkAuto.Checked = My.Settings.ChkDemo

            ' TempoDemos values 5, 10, 30, 60, 2 and 1 map to Lbl1 to Lbl6. Any other value
            ' selects no interval. The click handlers are called with Nothing as EventArgs, so
            ' they must not read e.
            Select Case My.Settings.TempoDemos
                Case "5"
                    FrmImportarArtigos.Lbl1_Click(FrmImportarArtigos.Lbl1, Nothing)
                Case "10"
                    FrmImportarArtigos.Lbl2_Click(FrmImportarArtigos.Lbl2, Nothing)
                Case "30"
                    FrmImportarArtigos.Lbl3_Click(FrmImportarArtigos.Lbl3, Nothing)
                Case "60"
                    FrmImportarArtigos.Lbl4_Click(FrmImportarArtigos.Lbl4, Nothing)
                Case "2"
                    FrmImportarArtigos.Lbl5_Click(FrmImportarArtigos.Lbl5, Nothing)
                Case "1"
                    FrmImportarArtigos.Lbl6_Click(FrmImportarArtigos.Lbl6, Nothing)
            End Select

            ' ControloImportar is set only when demos are enabled.
            ControloImportar = True


        End If


        ' When PathFileDemos is set and TempoDemos is "9", the auto-import controls are only
        ' shown; no interval handler is called.
        If My.Settings.PathFileDemos = "" Then
        Else

            Select Case My.Settings.TempoDemos

                Case "9"
                    FrmImportarArtigos.ChkAuto.Visible = True
                    FrmImportarArtigos.RSTarefa.Visible = True

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Clicking the picture opens the company list without changing the selection.
    ''' </summary>
    Private Sub PBMostrarEmpresas_Click(sender As Object, e As EventArgs) Handles PBMostrarEmpresas.Click

        CmbEmpresas.DroppedDown = True

    End Sub

    ''' <summary>
    ''' Runs on every tick. Besides the clock, it rebuilds the tooltips, so their translations are
    ''' looked up again each tick.
    ''' </summary>
    Private Sub TimerRelogio_Tick(sender As Object, e As EventArgs) Handles TimerRelogio.Tick

        ' "T" is the current culture's long time pattern.
        lblRelogio.Text = DateTime.Now.ToString("T")
        ' Builds the day number, the month name from MdlGeral, a dot and the year.
        LblData.Text = DateTime.Today.Day & " " & MdlGeral.GetMonthName(Date.Now.ToString()) & ". " & DateTime.Today.Year

        ' At width 60 (collapsed) the button tooltips are left as they are. At any other width
        ' they are cleared, because the captions are visible.
        If PnlEsquerdo.Width = 60 Then


        Else

            TTBarraFechada.SetToolTip(BtnArtigos, "")
            TTBarraFechada.SetToolTip(BtnFamilias, "")
            TTBarraFechada.SetToolTip(BtnLojas, "")
            TTBarraFechada.SetToolTip(BtnDepartamentos, "")
            TTBarraFechada.SetToolTip(BtnUnidades, "")
            TTBarraFechada.SetToolTip(BtnTaxas, "")
            TTBarraFechada.SetToolTip(BtnVisualizacao, "")
            TTBarraFechada.SetToolTip(BtnImportacaoArtigos, "")
            TTBarraFechada.SetToolTip(BtnUtilizadores, "")
            TTBarraFechada.SetToolTip(BtnOutros, "")

        End If

        TTBarraFechada.SetToolTip(PBEmpresa, ClsIdioma.Traducoes("Empresas"))
        TTBarraFechada.SetToolTip(LblNEmpr, ClsIdioma.Traducoes("Empresas"))
        TTBarraFechada.SetToolTip(PBAllEmpresas, ClsIdioma.Traducoes("Empresas"))
        TTBarraFechada.SetToolTip(PBHome, ClsIdioma.Traducoes("ORGANIGRAMA DA EMPRESA").ToLower)
        TTBarraFechada.SetToolTip(PBAvisos, ClsIdioma.Traducoes("Avisos"))
        TTBarraFechada.SetToolTip(PBConfig, ClsIdioma.Traducoes("Configurações"))
        TTBarraFechada.SetToolTip(PBTerminarSessao, ClsIdioma.Traducoes("Terminar Sessão"))
        TTBarraFechada.SetToolTip(LblSair, ClsIdioma.Traducoes("Terminar Sessão"))

    End Sub

End Class
