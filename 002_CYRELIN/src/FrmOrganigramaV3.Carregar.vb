Imports System.Data.SqlClient
Partial Public Class FrmOrganigramaV3
    Inherits System.Windows.Forms.Form

    '-----------------------------------------------------------------------------------------------'
    '-------------------------------------- PROPRIEDADES -------------------------------------------'
    '-----------------------------------------------------------------------------------------------'
    Private Sub FrmOrganigramaV3_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The language setting is copied into Idioma before any label is translated, so every
        ' Traducoes call below uses it.
        Idioma = My.Settings.Linguagem
        My.Settings.Save()

        ClsIdioma.Traducoes("")

        LblNomeSuperior.Text = ClsIdioma.Traducoes("ORGANIGRAMA DA EMPRESA").ToUpper
        LblLocalizacao1.Text = ClsIdioma.Traducoes("Localização")
        LblResponsavel.Text = ClsIdioma.Traducoes("Responsável")
        LblIPLoja1.Text = ClsIdioma.Traducoes("IP da Loja")
        LblCodigo1.Text = ClsIdioma.Traducoes("Código")
        LblDesignacaoLojas.Text = ClsIdioma.Traducoes("Lojas")
        Lbldepartamentos.Text = ClsIdioma.Traducoes("Secções")
        LblLojas2.Text = ClsIdioma.Traducoes("Lojas")
        LblNome.Text = ClsIdioma.Traducoes("Nome")
        LblAddLoja.Text = ClsIdioma.Traducoes("Adicionar Loja")
        LblTipoServidor.Text = ClsIdioma.Traducoes("Tipo Servidor")
        LblServers.Text = ClsIdioma.Traducoes("Servidores")
        LblNomeServer.Text = ClsIdioma.Traducoes("Nome")
        LblIP.Text = ClsIdioma.Traducoes("IP")
        LblPorta.Text = ClsIdioma.Traducoes("Porta")
        LblTerminaisN.Text = ClsIdioma.Traducoes("Nº Terminais")
        ' The "!" is appended after translation, so the translated entries for these two keys
        ' should not include it.
        LblSemServidores.Text = ClsIdioma.Traducoes("Não existem Servidores") + "!"
        LblSemDepartamentos.Text = ClsIdioma.Traducoes("Não existem Secções") + "!"
        CYRELIN.ClsCores.CorTextos_Vermelho(LblNomeSuperior)

        ' Every side-menu button is reset to grey text and background, and the matching icons are
        ' set below. BtnImportacaoArtigos gets the colours but keeps whatever image it already
        ' had.
        CYRELIN.ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnArtigos)
        CYRELIN.ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnArtigos)
        CYRELIN.ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnFamilias)
        CYRELIN.ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnFamilias)
        CYRELIN.ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnLojas)
        CYRELIN.ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnLojas)
        CYRELIN.ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnDepartamentos)
        CYRELIN.ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnDepartamentos)
        CYRELIN.ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnUnidades)
        CYRELIN.ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnUnidades)
        CYRELIN.ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnTaxas)
        CYRELIN.ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnTaxas)
        CYRELIN.ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnVisualizacao)
        CYRELIN.ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnVisualizacao)
        CYRELIN.ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnImportacaoArtigos)
        CYRELIN.ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnImportacaoArtigos)
        CYRELIN.ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnUtilizadores)
        CYRELIN.ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnUtilizadores)

        FrmPrincipalV2.BtnArtigos.BackgroundImage = My.Resources.Resources.artigos_menu_color_50x50
        FrmPrincipalV2.BtnFamilias.BackgroundImage = My.Resources.Resources.familia_menu_color_50x50
        FrmPrincipalV2.BtnLojas.BackgroundImage = My.Resources.Resources.loja_menu_color_50x50
        FrmPrincipalV2.BtnDepartamentos.BackgroundImage = My.Resources.Resources.departamento_menu_color_50x50
        FrmPrincipalV2.BtnUnidades.BackgroundImage = My.Resources.Resources.unidades_menu_color_50x50
        FrmPrincipalV2.BtnTaxas.BackgroundImage = My.Resources.Resources.taxa_menu_branco_50x50
        FrmPrincipalV2.BtnVisualizacao.BackgroundImage = My.Resources.Resources.visualizacao_menu_color
        FrmPrincipalV2.BtnUtilizadores.BackgroundImage = My.Resources.Resources.utilizadores_menu_color_50x50

        ' The store name decides which layout is shown. An empty name is taken to mean that no
        ' store exists.
        LblNLoja.Text = Get_NomeLoja1.ToUpper
        LblNLoja1.Text = Get_NomeLoja1.ToUpper
        NDaLoja = Get_NomeLoja1.ToUpper

        ' This test must run before the label is overwritten with the prompt message below.
        If LblNLoja.Text = "" Then
            PBExisteLoja.Visible = False
            PBNExisteLoja.Visible = True
            LblNLoja.Text = ClsIdioma.Traducoes("Não foram encontrados registos. Deverá criar a sua Loja e as respetivas Secções.")
            ' The panel shrinks to 35 so it holds only the one-line prompt. The store-exists
            ' layout uses 75.
            PnlLoja.Height = 35
            LblLojas2.Visible = False
            LblNome.Visible = False
            LblLocalizacao1.Visible = False
            LblResponsavel.Visible = False
            LblIPLoja1.Visible = False
            LblCodigo1.Visible = False
            PBLoja.Visible = False
            LblNLoja1.Visible = False
            LblLocalizacao2.Visible = False
            LblNomeResponsavel.Visible = False
            LblIpLoja2.Visible = False
            LblCodigo2.Visible = False

            DGVServersDep.Visible = False
            PBDepartamentos.Visible = False
            PBEditar.Visible = False
            PBEliminar.Visible = False
            PBBaixo.Visible = False
            PBSeccoes.Visible = False
            ' PBServidoresAdd is hidden here only. When a store exists, CarregarGridTerminais
            ' decides its visibility from the row count.
            PBServidoresAdd.Visible = False

        Else
            ' When a store exists, the add label is reused as the "Lojas" caption.
            LblAddLoja.Text = ClsIdioma.Traducoes("Lojas")
            PBExisteLoja.Visible = True
            PBNExisteLoja.Visible = False
            LblNLoja.Visible = False
            LblDesignacaoLojas.Visible = False
            PnlLoja.Height = 75
            LblLojas2.Visible = True
            LblNome.Visible = True
            LblLocalizacao1.Visible = True
            LblResponsavel.Visible = True
            LblIPLoja1.Visible = True
            LblCodigo1.Visible = True
            PBLoja.Visible = True
            LblNLoja1.Visible = True
            LblLocalizacao2.Visible = True
            LblNomeResponsavel.Visible = True
            LblIpLoja2.Visible = True
            LblCodigo2.Visible = True
            DGVServersDep.Visible = True
            PBDepartamentos.Visible = True
            PBEditar.Visible = True
            PBEliminar.Visible = True
            PBBaixo.Visible = True

            LblLocalizacao2.Text = Get_LocalizacaoLoja1()
            LblNomeResponsavel.Text = Get_Responsavel1()
            LblIpLoja2.Text = Get_IPLoja1()
            LblCodigo2.Text = Get_CODIGOLoja1()
            ' Loads DGVDepartamentos, its counter label and PBServidoresAdd visibility, so it must
            ' run before the handlers below.
            CarregarGridTerminais()
            DGVServersDep.ColumnHeadersVisible = False

            UpdateNullsCaixaip("CAIXAIP")
            ' Both handlers are called with Nothing as the event args, so they must not read e.
            PBBaixo_Click(PBBaixo, Nothing)
            DGVDepartamentos_MouseClick(DGVDepartamentos, Nothing)

        End If

    End Sub
    '-----------------------------------------------------------------------------------------------'
    '------------------------------------------ TERMINAIS ------------------------------------------'
    '-----------------------------------------------------------------------------------------------'
    Private Function CarregarGridTerminais()
        ' A table name cannot be passed as a SQL parameter, so Tabela is spliced into the query
        ' text. It stays a literal here.
        Dim Tabela As String = "CAIXAIP"
        Dim conString As String = ClsLigacaoSql.StrQueryLig
        ' NOLOCK reads without shared locks and can return uncommitted rows. ABS sorts by
        ' magnitude, so IDs 2, -3, 4 come out in that order.
        Dim sqlString As String = "SELECT CASH_DESC, CASH_IP, CASH_ID, Servidor FROM " & Tabela & " WITH (NOLOCK)" & " WHERE CODEMPRESA = @CodEmpresa" & " ORDER BY ABS (Cash_ID)"
        Dim connection = New SqlConnection(conString)
        Dim ds = New DataSet
        Try

        connection.Open()
        Dim cmd = New SqlCommand(sqlString, connection)
        ' AddWithValue infers the SQL type from the .NET type that NEmpresa() returns.
        cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        Dim adp = New SqlDataAdapter(cmd)
        Dim cmdb = New SqlCommandBuilder(adp)
        adp.Fill(ds, Tabela)
        Dim dt = ds.Tables(Tabela)

        Finally
        ' The DataSet is disconnected, so the connection can close before the grid is bound.
        connection.Close()
        connection.Dispose()
        End Try

        DGVDepartamentos.DataSource = ds.Tables(Tabela)
        DGVDepartamentos.ReadOnly = True
        DGVDepartamentos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVDepartamentos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVDepartamentos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVDepartamentos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
        DGVDepartamentos.ColumnHeadersVisible = False
        ' The counter shows the grid's row count, for example "3 Secções".
        LblContadorDep.Text = DGVDepartamentos.Rows.Count & " " & ClsIdioma.Traducoes("Secções")

        DGVDepartamentos.AllowUserToResizeRows = False

        ' With no rows, the "no sections" label is shown, and both the counter and the add-server
        ' button are hidden.
        If DGVDepartamentos.RowCount > 0 Then
            LblSemDepartamentos.Visible = False
            Lbldepartamentos.Visible = True
            PBDepImage.Visible = True
            LblContadorDep.Visible = True
            PBServidoresAdd.Visible = True

        Else
            LblSemDepartamentos.Visible = True
            Lbldepartamentos.Visible = True
            PBDepImage.Visible = True
            LblContadorDep.Visible = False
            PBServidoresAdd.Visible = False

        End If
        ' Always returns Nothing, so callers get no data from this function.
        Return Nothing

    End Function

    Private Sub VScrollBarD_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs)
        ' FirstDisplayedScrollingRowIndex throws ArgumentOutOfRangeException outside 0 to
        ' Rows.Count - 1, so out-of-range scroll values are ignored.
        If e.NewValue > -1 And e.NewValue < DGVDepartamentos.Rows.Count Then
            DGVDepartamentos.FirstDisplayedScrollingRowIndex = e.NewValue
        End If
    End Sub
    ''' <summary>
    ''' Fixed row heights are reapplied on every resize: 45 for sections and 40 for servers. The
    ''' cost grows with the number of rows.
    ''' </summary>
    Private Sub FrmOrganigramaV3_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        For i = 0 To DGVDepartamentos.Rows.Count - 1
            Dim DGVr As DataGridViewRow = DGVDepartamentos.Rows(i)
            DGVr.Height = 45
        Next


        For i = 0 To DGVServersDep.Rows.Count - 1
            Dim DGVr As DataGridViewRow = DGVServersDep.Rows(i)
            DGVr.Height = 40
        Next

    End Sub

End Class
