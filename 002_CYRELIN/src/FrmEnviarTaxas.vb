Imports System.Data.SqlClient

Public Class FrmEnviarTaxas
    Public Idioma As String
    Public Count As Integer = 0
    Private FontBoldCache As Font
    Private BitmapVazio As Bitmap = New Bitmap(1, 1)

    Private Sub FrmEnviarTaxas_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        If FontBoldCache IsNot Nothing Then FontBoldCache.Dispose()
        BitmapVazio.Dispose()
    End Sub

    ''' <summary>
    ''' Load translates the captions, loads the rates of company NEmpresa(), and picks the initial
    ''' view. It also applies the send permission.
    ''' </summary>
    Private Sub FrmEnviarTaxas_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '#### BUSCAR IDIOMA ####
        Idioma = My.Settings.Linguagem
        My.Settings.Save()
        Traducoes("")

        '#### Labels de Mensagens ###
        LblNome.Text = Traducoes("Enviar Taxas").ToUpper
        LblSelecTaxas.Text = Traducoes("Selecionar Taxas")
        LblSelecionar.Text = Traducoes("Selecionar Lojas")
        LblProgressoEnvio.Text = Traducoes("Progresso do Envio")
        LblTexto.Text = Traducoes("Lista de Taxas")
        LblIndicacao.Text = Traducoes("Selecione as taxas para enviar")
        ' Setting Text raises TextChanged, so this line already runs FilterDataF and one query
        ' before the grid load below.
        TxtProcurarTaxas.Text = Traducoes("Pesquisar")
        LblLegenda.Text = Traducoes("Editado")
        LblVoltar.Text = Traducoes("Voltar").ToUpper
        LblProximo.Text = Traducoes("Próximo Passo").ToUpper
        LblCCodigo.Text = Traducoes("Código")
        LBLCDescricao.Text = Traducoes("Descrição")
        LblTodos.Text = Traducoes("Todos")
        LblEditados.Text = Traducoes("Editadas") + "/" + Traducoes("Seleccionadas")

        'CABEÇALHO DESATIVADO
        DGVTaxas.ColumnHeadersVisible = False

        '### CORES DO DESIGN ####
        CorTextos_Vermelho(LblNome)
        CorFundo_Vermelho(OS1)
        CorFundo_Vermelho(Lbl1)
        CorTextos_Preto(LblVoltar)
        CorTextos_PretoMAX(LblProximo)

        'ARREDONDAR
        ArredondaObjetos(PnlSelecao)

        '### CARREGAR DADOS DATAGRIDVIEW TAXAS ###
        Dim TABELA As String = "TAXAS"
        Dim ConexaoSQL As String = StrQueryLig
        ' NOLOCK reads without shared locks, so rows from uncommitted transactions can appear.
        ' CAST(NUMERO AS INT) sorts numerically: 2, 9, 10 rather than 10, 2, 9. It requires every
        ' NUMERO of the company to be castable to int, or the query fails.
        Dim StrComandeSQL As String = "SELECT SELECTED, ENVIAR, NUMERO, DESCRICAO FROM " & TABELA & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " ORDER BY CAST(NUMERO AS INT)"
        Dim BDados As New SqlConnection(ConexaoSQL)
        BDados.Open()
        Dim Comando As New SqlCommand(StrComandeSQL, BDados)
        Dim Datap As New SqlDataAdapter(Comando)
        Dim CommandBuilder As New SqlCommandBuilder(Datap)
        Dim DataSap As New DataSet()
        Datap.Fill(DataSap, TABELA)
        Dim DataTablep As DataTable = DataSap.Tables(TABELA)
        BDados.Close()
        BDados.Dispose()
        ' Every assignment of DataSource rebuilds the rows at the template height. That is why
        ' each reload is followed by the loop that sets 30 px.
        DGVTaxas.DataSource = DataSap.Tables(TABELA)
        DGVTaxas.ReadOnly = True
        DGVTaxas.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVTaxas.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVTaxas.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVTaxas.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
        For LinCabe = 0 To DGVTaxas.Rows.Count - 1
            With DGVTaxas.Rows(LinCabe)
                .Height = 30
            End With
        Next
        DGVTaxas.AllowUserToResizeRows = False

        '### POR OMISSÃO O CHK TODOS É Falso ####
        ChKTodos.Checked = False

        '### SE NÃO EXISTIR TAXAS EDITADAS MOSTRAR TODAS AUTOMATICAMENTE ####
        If ToTalTaxEdit() = 0 Then
            LblTodos_Click(LblTodos, Nothing)
        Else
            LblEditados_Click(LblEditados, Nothing)
        End If

        '### PERMISSÕES PARA ENVIAR ###
        If GetPermissoes(My.Settings.NomeLogin, "EnviarDados") = 0 Then
            ' Disabling the form disables every child control, so without the "EnviarDados"
            ' permission the list is shown but nothing can be clicked.
            Enabled = False
        Else
            Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' This keeps the rows at 30 px after the form resizes.
    ''' </summary>
    Private Sub FrmEnviarTaxas_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged

        '### AO MUDAR O TAMANHO REDIMENSIONAR O DGV ###
        For LinCabe = 0 To DGVTaxas.Rows.Count - 1
            With DGVTaxas.Rows(LinCabe)
                .Height = 30
            End With
        Next

    End Sub

    Private Sub TxtProcurarTaxas_TextChanged(sender As Object, e As EventArgs) Handles TxtProcurarTaxas.TextChanged
        ' Every keystroke runs a database query through FilterDataF. Text set from code does the
        ' same.
        FilterDataF(TxtProcurarTaxas.Text)
    End Sub

    ''' <summary>
    ''' FilterDataF picks one of three queries from the search text and the view mode, then rebinds
    ''' the grid. The delete-search icon is shown whenever a search or the Editados view is active.
    ''' </summary>
    Public Sub FilterDataF(ByVal ValoraProcurar As String)
        '##### PESQUISA POR TEXTO DIGITADO ###
        Dim StrComandeSQL As String
        Dim ConexaoSQL As String = StrQueryLig

        '#### VERIFICAR SE EXISTE ALGO DIGITADO ###
        If TxtProcurarTaxas.Text <> Traducoes("Pesquisar") And TxtProcurarTaxas.Text.Length > 0 And LblEditados.ForeColor = Color.Silver Then
            '### PESQUISAR PELA DESCRICAO E PELA TAXA
            StrComandeSQL = "SELECT SELECTED, ENVIAR, NUMERO, DESCRICAO FROM TAXAS WITH (NOLOCK) WHERE (DESCRICAO Like '%' + @Procurar + '%' OR NUMERO Like '%' + @Procurar + '%' Or TAXA Like '%' + @Procurar + '%') AND CODEMPRESA = " & NEmpresa() & " ORDER BY Cast(NUMERO As INT)"
            '### APARECER BOTÃO APAGAR TEXTO ###
            PBApagarPesquisa.Visible = True
        Else '### CASO O VALOR DO TEXTO PESQUISAR NÃO CONSTE ###
            ' In the Editados view, the search keeps only rows with ENVIAR = 1 or SELECTED = 1.
            If LblEditados.ForeColor = Color.Black And (ValoraProcurar <> Traducoes("Pesquisar") And ValoraProcurar <> "") Then
                StrComandeSQL = "SELECT SELECTED, ENVIAR, NUMERO, DESCRICAO FROM TAXAS WITH (NOLOCK) WHERE (DESCRICAO Like '%' + @Procurar + '%' OR NUMERO Like '%' + @Procurar + '%') AND (ENVIAR = 1 OR SELECTED = 1) AND CODEMPRESA = " & NEmpresa() & " ORDER BY CAST(NUMERO AS INT)"
                '### APARECER BOTÃO APAGAR TEXTO ###
                PBApagarPesquisa.Visible = True
            Else '### PESQUISAR POR TODAS AS TAXAS ###  
                If LblEditados.ForeColor = Color.Black Then
                    ' The placeholder text is treated as no search. An empty @Procurar makes the
                    ' pattern '%%', which matches every edited or selected row whose DESCRICAO or
                    ' NUMERO is not null.
                    If ValoraProcurar.Trim = Traducoes("Pesquisar") Then ValoraProcurar = ""
                    StrComandeSQL = "SELECT SELECTED, ENVIAR, NUMERO, DESCRICAO FROM TAXAS WITH (NOLOCK) WHERE (DESCRICAO Like '%' + @Procurar + '%' OR NUMERO Like '%' + @Procurar + '%') AND (ENVIAR = 1 OR SELECTED = 1) AND CODEMPRESA = " & NEmpresa() & " ORDER BY CAST(NUMERO AS INT)"
                    '### APARECER BOTÃO APAGAR TEXTO ###
                    PBApagarPesquisa.Visible = True
                Else
                    '####### COMANDO PARA PESQUISAR TODAS AS TAXAS #####
                    StrComandeSQL = "SELECT SELECTED, ENVIAR, NUMERO, DESCRICAO FROM TAXAS WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " ORDER BY Cast(NUMERO As INT)"
                    '### OCULTAR BOTÃO APAGAR TEXTO ###
                    PBApagarPesquisa.Visible = False
                End If
            End If
        End If

        '##################################################################################
        Dim BDados As New SqlConnection(ConexaoSQL)
        Dim Comando As New SqlCommand(StrComandeSQL, BDados)
        ' A Nothing argument is sent as an empty string, so the LIKE patterns still get a value.
        Comando.Parameters.AddWithValue("@Procurar", If(ValoraProcurar, ""))
        Dim Datap As New SqlDataAdapter(Comando)

        '####### CRIAR TABELA DE DADOS ###########
        Dim DataSap As New DataTable
        ' The connection was never opened explicitly. Fill opens a closed connection itself and
        ' closes it again when it finishes.
        Datap.Fill(DataSap)

        '###### FECHAR BASE DADOS ######
        BDados.Close()
        BDados.Dispose()

        '#### PREENCHER A GRELHA ####
        DGVTaxas.DataSource = DataSap
        DGVTaxas.ReadOnly = True
        DGVTaxas.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVTaxas.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVTaxas.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVTaxas.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
        '#### DEFINIR A ALTURA DAS LINHAS #####
        For LinCabe = 0 To DGVTaxas.Rows.Count - 1
            With DGVTaxas.Rows(LinCabe)
                .Height = 30
            End With
        Next
    End Sub

    Private Sub PBApagarPesquisa_Click(sender As Object, e As EventArgs) Handles PBApagarPesquisa.Click
        ' Resetting to the placeholder raises TextChanged and reloads this instance before it is
        ' removed below.
        TxtProcurarTaxas.Text = Traducoes("Pesquisar")

        '######### APAGAR OS PAINEIS ADICIONADOS *************
        Dim ControlesNomes() As String = {""}
        Dim count As Integer = 0
        ' Names are collected first and removed afterwards, because removing from
        ' PnlGlobal.Controls while enumerating it would change the collection under the loop.
        For Each ctrl As Object In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve ControlesNomes(count)
            ControlesNomes(count) = ctrl.name
            count += 1
        Next
        If count > 0 Then
            Dim Index As Integer
            For Index = LBound(ControlesNomes) To UBound(ControlesNomes)
                If (Not FrmPrincipalV2.PnlGlobal.Controls.Find(ControlesNomes(Index), True).Length = 0) Then
                    ' Find searches nested children, but RemoveByKey acts only on direct children
                    ' of PnlGlobal.
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(ControlesNomes(Index))
                End If
            Next
        End If
        ' Both branches do the same thing: a new FrmEnviarTaxas is docked as a non-top-level child
        ' of PnlGlobal, replacing this instance.
        If FormIsOpen(Application.OpenForms, GetType(FrmEnviarTaxas)) Then
            'já foi criado
            Dim FormEnviarTaxasNT As New FrmEnviarTaxas With {.TopLevel = False, .AutoSize = True}
            FormEnviarTaxasNT.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FormEnviarTaxasNT)
            FormEnviarTaxasNT.Show()
        Else
            'pode criar
            Dim FormEnviarTaxas As New FrmEnviarTaxas With {.TopLevel = False, .AutoSize = True}
            FormEnviarTaxas.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FormEnviarTaxas)
            FormEnviarTaxas.Show()
        End If
        ' This instance has already been removed from PnlGlobal, so the focus goes to a grid that
        ' is no longer shown.
        DGVTaxas.Focus()
    End Sub

    Private Sub TxtProcurarTaxas_Enter(sender As Object, e As EventArgs) Handles TxtProcurarTaxas.Enter
        ' Clearing the placeholder raises TextChanged with "", which reloads the grid for the
        ' current mode.
        If TxtProcurarTaxas.Text = Traducoes("Pesquisar") Then
            TxtProcurarTaxas.Text = ""
        End If
    End Sub

    Private Sub DGVTaxas_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVTaxas.CellContentClick
        ' Restoring the placeholder after a grid click raises TextChanged and reloads the grid.
        Dim VALTEXTO As String = TxtProcurarTaxas.Text
        If VALTEXTO.Length = 0 Then
            TxtProcurarTaxas.Text = Traducoes("Pesquisar")
        End If
    End Sub

    Private Sub PBCancelar_MouseHover(sender As Object, e As EventArgs) Handles PBCancelar.MouseHover
        ' On hover, the button image is hidden and the red-bordered rectangle is shown in its
        ' place. MouseLeave swaps them back.
        CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub

    Private Sub LblVoltar_MouseHover(sender As Object, e As EventArgs) Handles LblVoltar.MouseHover
        CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub

    Private Sub PBCancelar_MouseLeave(sender As Object, e As EventArgs) Handles PBCancelar.MouseLeave
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub

    Private Sub LblVoltar_MouseLeave(sender As Object, e As EventArgs) Handles LblVoltar.MouseLeave
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub

    Private Sub PBEnviar_MouseHover(sender As Object, e As EventArgs) Handles PBEnviar.MouseHover
        CorBorder_Vermelho(RSEnviarVer)
        RSEnviarVer.Visible = True
        PBEnviar.Visible = False
    End Sub

    Private Sub LblProximo_MouseHover(sender As Object, e As EventArgs) Handles LblProximo.MouseHover
        CorBorder_Vermelho(RSEnviarVer)
        RSEnviarVer.Visible = True
        PBEnviar.Visible = False
    End Sub

    Private Sub LblProximo_MouseLeave(sender As Object, e As EventArgs) Handles LblProximo.MouseLeave
        RSEnviarVer.Visible = False
        PBEnviar.Visible = True
    End Sub

    ''' <summary>
    ''' Going back closes FrmPrincipal, reopens FrmTaxasV2 in PnlGlobal, and restores the side menu
    ''' state for Taxas.
    ''' </summary>
    Private Sub LblVoltar_Click(sender As Object, e As EventArgs) Handles LblVoltar.Click
        '######### FECHAR FORMULS PRINCIPAIS ###
        FrmPrincipal.Close()

        '######### APAGAR OS PAINEIS ADICIONADOS *************
        Dim ControlesNomes() As String = {""}
        Dim count As Integer = 0
        For Each ctrl As Object In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve ControlesNomes(count)
            ControlesNomes(count) = ctrl.name
            count += 1
        Next
        If count > 0 Then
            Dim Index As Integer
            For Index = LBound(ControlesNomes) To UBound(ControlesNomes)
                If (Not FrmPrincipalV2.PnlGlobal.Controls.Find(ControlesNomes(Index), True).Length = 0) Then
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(ControlesNomes(Index))
                End If
            Next
        End If

        ' Going back replaces the panel contents with FrmTaxasV2. Both branches create a new
        ' instance.
        If FormIsOpen(Application.OpenForms, GetType(FrmTaxasV2)) Then
            'já foi criado
            Dim FormTaxasNT As New FrmTaxasV2 With {.TopLevel = False, .AutoSize = True}
            FormTaxasNT.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FormTaxasNT)
            FormTaxasNT.Show()
        Else
            'pode criar
            Dim FormTaxas As New FrmTaxasV2 With {.TopLevel = False, .AutoSize = True}
            FormTaxas.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FormTaxas)
            FormTaxas.Show()
        End If

        '####### COR AOS TEXTOS MENU LATERAL ##########
        CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnArtigos)
        CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnArtigos)
        CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnFamilias)
        CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnFamilias)
        CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnLojas)
        CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnLojas)
        CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnDepartamentos)
        CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnDepartamentos)
        CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnUnidades)
        CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnUnidades)
        ' The side menu is repainted so that only the Taxas entries show as active and the others
        ' return to grey.
        CorTextos_Branco(FrmPrincipalV2.BtnTaxas)
        CorTextos_Branco(FrmPrincipalV2.BtnTaxasV2)
        CorFundo_PretoMAX(FrmPrincipalV2.BtnTaxas)
        CorFundo_PretoMAXPNL2(FrmPrincipalV2.PnlTaxasV2)
        CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnUtilizadores)
        CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnUtilizadores)

        '#### DIMENSION TOP DA BARRA ####
        FrmPrincipalV2.PnlBarraBotoes.Height = FrmPrincipalV2.BtnTaxas.Height
        FrmPrincipalV2.PnlBarraBotoes.Top = FrmPrincipalV2.BtnTaxas.Top

        '### COR DA BARRA BOTÕES ###
        FrmPrincipalV2.BtnArtigos.BackgroundImage = My.Resources.artigos_menu_color_50x50
        FrmPrincipalV2.BtnFamilias.BackgroundImage = My.Resources.familia_menu_color_50x50
        FrmPrincipalV2.BtnLojas.BackgroundImage = My.Resources.loja_menu_color_50x50
        FrmPrincipalV2.BtnDepartamentos.BackgroundImage = My.Resources.departamento_menu_color_50x50
        FrmPrincipalV2.BtnUnidades.BackgroundImage = My.Resources.unidades_menu_color_50x50

        FrmPrincipalV2.BtnTaxas.BackgroundImage = My.Resources.taxa_menu_branco_50x50
        CorFundo_Vermelho(FrmPrincipalV2.BtnTaxas)
        CorTextos_Branco(FrmPrincipalV2.BtnTaxas)

        FrmPrincipalV2.BtnUtilizadores.BackgroundImage = My.Resources.utilizadores_menu_color_50x50
        CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnFamiliasV2)
        CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnLojasV2)
        CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnDepartamentosV2)
        CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnUnidadesV2)
        CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnUtilizadoresV2)

        '######### FECHAR LISTA ***
        FrmPrincipal.Close()
    End Sub

    ''' <summary>
    ''' Images are drawn for the Enviar and Selected columns from their stored values. Selected rows
    ''' are shown in bold with the white Enviar dot.
    ''' </summary>
    Private Sub DGVTaxas_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGVTaxas.CellFormatting
        '### ZEBRA ###
        Dim cor As Color = Color.White
        ' This recolours every row for each formatted cell, so the zebra stays correct after
        ' sorting or reloading, at a cost that grows with the row count.
        For Each row As DataGridViewRow In DGVTaxas.Rows
            row.DefaultCellStyle.BackColor = cor
            cor = If(cor = Color.White, Color.WhiteSmoke, Color.White)
        Next

        '#MUDAR O TIPO DE LETRA QUANDO SELECIONA O ARTIGO
        If FontBoldCache Is Nothing Then FontBoldCache = New Font(DGVTaxas.Font, FontStyle.Bold)
        Dim FontBold As Font = FontBoldCache
        If DGVTaxas.Rows(e.RowIndex).Selected Then
            e.CellStyle.Font = FontBold
            If DGVTaxas.Columns(e.ColumnIndex).Name = "Enviar" Then

                If e.Value IsNot Nothing Then
                    If CInt(e.Value) = True Then
                        e.Value = My.Resources.circulo_5x5_Bra
                    Else
                        ' A 1x1 bitmap keeps an image cell blank. An image column with no image
                        ' shows its default placeholder picture.
                        e.Value = BitmapVazio
                    End If
                End If
            End If

            'SELECT
            If DGVTaxas.Columns(e.ColumnIndex).Name = "Selected" Then

                If e.Value IsNot Nothing Then
                    If CInt(e.Value) = True Then
                        e.Value = My.Resources.chk_on_Enviar
                    Else
                        e.Value = My.Resources.chk_off_Enviar
                    End If
                End If
            End If
        Else
            '#MUDAR O TIPO DE LETRA
            FontBold = FontBoldCache

            'ENVIAR
            If DGVTaxas.Columns(e.ColumnIndex).Name = "Enviar" Then

                If e.Value IsNot Nothing Then
                    If CInt(e.Value) = True Then
                        e.Value = My.Resources.circulo_5x5_Ver
                    Else
                        e.Value = BitmapVazio
                    End If
                End If
            End If

            'SELECT
            If DGVTaxas.Columns(e.ColumnIndex).Name = "Selected" Then

                If e.Value IsNot Nothing Then
                    If CInt(e.Value) = True Then
                        e.Value = My.Resources.chk_on_Enviar
                    Else
                        e.Value = My.Resources.chk_off_Enviar
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Bulk select or clear of SELECTED in the database, followed by a reload.
    ''' </summary>
    Private Sub ChKTodos_CheckedChanged(sender As Object, e As EventArgs) Handles ChKTodos.CheckedChanged
        '### TODAS AS TAXAS COM CHECK VER ###
        If ChKTodos.Checked = True Then
            ' Checked = True means every rate is cleared (SELECTED = 0) and the grey icon is
            ' shown. Unchecked means every rate is selected.
            PBChkGrey.Visible = True
            PBChkVer.Visible = False
            '### DESMARCAR TODAS AS TAXAS ###
            Dim BDD As New SqlConnection(StrQueryLig)
            ' This affects every rate of the company, not only the rows shown by the current
            ' search or filter.
            Dim COMANDOSSQLD As New SqlCommand("UPDATE TAXAS SET SELECTED = 0 WHERE CODEMPRESA = " & NEmpresa(), BDD)
            BDD.Open()
            COMANDOSSQLD.ExecuteNonQuery()
            BDD.Close()
            BDD.Dispose()
            '### CARREGAR DADOS DATAGRIDVIEW TAXAS ###
            Dim TABELA As String = "TAXAS"
            Dim ConexaoSQL As String = StrQueryLig
            Dim StrComandeSQL As String = "SELECT SELECTED, ENVIAR, NUMERO, DESCRICAO FROM " & TABELA & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " ORDER BY CAST(NUMERO AS INT)"
            Dim BDados As New SqlConnection(ConexaoSQL)
            BDados.Open()
            Dim Comando As New SqlCommand(StrComandeSQL, BDados)
            Dim Datap As New SqlDataAdapter(Comando)
            Dim CommandBuilder As New SqlCommandBuilder(Datap)
            Dim DataSap As New DataSet()
            Datap.Fill(DataSap, TABELA)
            Dim DataTablep As DataTable = DataSap.Tables(TABELA)
            BDados.Close()
            BDados.Dispose()
            DGVTaxas.DataSource = DataSap.Tables(TABELA)
            DGVTaxas.ReadOnly = True
            DGVTaxas.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGVTaxas.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVTaxas.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVTaxas.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
            For LinCabe = 0 To DGVTaxas.Rows.Count - 1
                With DGVTaxas.Rows(LinCabe)
                    .Height = 30
                End With
            Next
            DGVTaxas.Focus()
            LblTodos_Click(LblTodos, Nothing)
        Else
            PBChkGrey.Visible = False
            PBChkVer.Visible = True
            '### MARCAR TODAS AS TAXAS ###
            Dim BDD As New SqlConnection(StrQueryLig)
            Dim COMANDOSSQLD As New SqlCommand("UPDATE TAXAS SET SELECTED = 1 WHERE CODEMPRESA = " & NEmpresa(), BDD)
            BDD.Open()
            COMANDOSSQLD.ExecuteNonQuery()
            BDD.Close()
            BDD.Dispose()
            '### CARREGAR DADOS DATAGRIDVIEW TAXAS ###
            Dim TABELA As String = "TAXAS"
            Dim ConexaoSQL As String = StrQueryLig
            Dim StrComandeSQL As String = "SELECT SELECTED, ENVIAR, NUMERO, DESCRICAO FROM " & TABELA & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " ORDER BY CAST(NUMERO AS INT)"
            Dim BDados As New SqlConnection(ConexaoSQL)
            BDados.Open()
            Dim Comando As New SqlCommand(StrComandeSQL, BDados)
            Dim Datap As New SqlDataAdapter(Comando)
            Dim CommandBuilder As New SqlCommandBuilder(Datap)
            Dim DataSap As New DataSet()
            Datap.Fill(DataSap, TABELA)
            Dim DataTablep As DataTable = DataSap.Tables(TABELA)
            BDados.Close()
            BDados.Dispose()
            DGVTaxas.DataSource = DataSap.Tables(TABELA)
            DGVTaxas.ReadOnly = True
            DGVTaxas.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGVTaxas.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVTaxas.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVTaxas.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
            For LinCabe = 0 To DGVTaxas.Rows.Count - 1
                With DGVTaxas.Rows(LinCabe)
                    .Height = 30
                End With
            Next
            DGVTaxas.Focus()
            LblTodos_Click(LblTodos, Nothing)
        End If
    End Sub

    Private Sub LblEditados_Click(sender As Object, e As EventArgs) Handles LblEditados.Click
        PBEditados.Visible = True
        PBTodos.Visible = False

        ' These colours are the mode flag read by FilterDataF and by the counter formatting.
        LblEditados.ForeColor = Color.Black
        LblTodos.ForeColor = Color.Silver
        '### CARREGAR DADOS DATAGRIDVIEW TAXAS ###
        Dim TABELA As String = "TAXAS"
        Dim ConexaoSQL As String = StrQueryLig
        Dim StrComandeSQL As String = "SELECT SELECTED, ENVIAR, NUMERO, DESCRICAO FROM " & TABELA & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " AND (ENVIAR = 1 OR SELECTED = 1) ORDER BY CAST(NUMERO AS INT)"
        Dim BDados As New SqlConnection(ConexaoSQL)
        BDados.Open()
        Dim Comando As New SqlCommand(StrComandeSQL, BDados)
        Dim Datap As New SqlDataAdapter(Comando)
        Dim CommandBuilder As New SqlCommandBuilder(Datap)
        Dim DataSap As New DataSet()
        Datap.Fill(DataSap, TABELA)
        Dim DataTablep As DataTable = DataSap.Tables(TABELA)
        BDados.Close()
        BDados.Dispose()
        DGVTaxas.DataSource = DataSap.Tables(TABELA)
        DGVTaxas.ReadOnly = True
        DGVTaxas.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVTaxas.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVTaxas.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVTaxas.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
        '##### RESOLVER BUG SCROLL DATAGRIDVIEW ####
        SetDoubleBuffered(DGVTaxas)
        '### TIRAR BORDA ESCURA DGV ###
        DGVTaxas.RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
        For LinCabe = 0 To DGVTaxas.Rows.Count - 1
            With DGVTaxas.Rows(LinCabe)
                .Height = 30
            End With
        Next
        DGVTaxas.Focus()

        '#### TOTAL DE TAXAS EDITADAS #####
        If ToTalTaxEdit() = 0 Then
            LblTodos_Click(LblTodos, Nothing)
        Else
            If LblEditados.ForeColor = Color.Silver Then
                LblContador.Text = Traducoes("Total") + " " + Traducoes("de") + " " + ToTalTaxasIvaDEL() + " " + Traducoes("Taxas") + " | " + ToTalTaxEdit() + " " + Traducoes("Editadas") + "/" + Traducoes("Seleccionadas")
            Else
                LblContador.Text = ToTalTaxEdit() + " " + Traducoes("Editadas") + "/" + Traducoes("Seleccionadas") + " " + Traducoes("de") + " " + ToTalTaxasIvaDEL() + " " + Traducoes("Taxas")
            End If
        End If
        SetDoubleBuffered(DGVTaxas)
    End Sub

    '###### RESOLVER BUG DO RESIZE DO DATAGRIDVIEW ###########
    Public Shared Sub SetDoubleBuffered(control As Control)
        'activar a propriedade duble buffer
        GetType(Control).InvokeMember(
        "DoubleBuffered", Reflection.BindingFlags.NonPublic Or
        Reflection.BindingFlags.Instance Or
        Reflection.BindingFlags.SetProperty, Nothing,
        control,
        New Object() {True})
    End Sub

    ''' <summary>
    ''' Switches to all rates of the company and refreshes the counter.
    ''' </summary>
    Private Sub LblTodos_Click(sender As Object, e As EventArgs) Handles LblTodos.Click
        PBTodos.Visible = True
        PBEditados.Visible = False

        LblEditados.ForeColor = Color.Silver
        LblTodos.ForeColor = Color.Black
        '### CARREGAR DADOS DATAGRIDVIEW TAXAS ###
        Dim TABELA As String = "TAXAS"
        Dim ConexaoSQL As String = StrQueryLig
        Dim StrComandeSQL As String = "SELECT SELECTED, ENVIAR, NUMERO, DESCRICAO FROM " & TABELA & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " ORDER BY CAST(NUMERO AS INT)"
        Dim BDados As New SqlConnection(ConexaoSQL)
        BDados.Open()
        Dim Comando As New SqlCommand(StrComandeSQL, BDados)
        Dim Datap As New SqlDataAdapter(Comando)
        Dim CommandBuilder As New SqlCommandBuilder(Datap)
        Dim DataSap As New DataSet()
        Datap.Fill(DataSap, TABELA)
        Dim DataTablep As DataTable = DataSap.Tables(TABELA)
        BDados.Close()
        BDados.Dispose()
        DGVTaxas.DataSource = DataSap.Tables(TABELA)
        DGVTaxas.ReadOnly = True
        DGVTaxas.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVTaxas.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVTaxas.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVTaxas.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
        '##### RESOLVER BUG SCROLL DATAGRIDVIEW ####
        SetDoubleBuffered(DGVTaxas)
        DGVTaxas.RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
        For LinCabe = 0 To DGVTaxas.Rows.Count - 1
            With DGVTaxas.Rows(LinCabe)
                .Height = 30
            End With
        Next
        DGVTaxas.Focus()

        '#### TOTAL DE TAXAS EDITADAS #####
        If LblEditados.ForeColor = Color.Silver Then
            LblContador.Text = Traducoes("Total") + " " + Traducoes("de") + " " + ToTalTaxasIvaDEL() + " " + Traducoes("Taxas") + " | " + ToTalTaxEdit() + " " + Traducoes("Editadas") + "/" + Traducoes("Seleccionadas")
        Else
            LblContador.Text = ToTalTaxEdit() + " " + Traducoes("Editadas") + "/" + Traducoes("Seleccionadas") + " " + Traducoes("de") + " " + ToTalTaxasIvaDEL() + " " + Traducoes("Taxas")
        End If
        SetDoubleBuffered(DGVTaxas)
    End Sub

    ''' <summary>
    ''' The wizard advances only when TTaxasIvaSend() reports something to send.
    ''' </summary>
    Private Sub LblProximo_Click(sender As Object, e As EventArgs) Handles LblProximo.Click
        '### VERIFICAR QUANTAS TAXAS FORAM ENVIADAS ###
        If TTaxasIvaSend() > 0 Then
            '######### APAGAR OS PAINEIS ADICIONADOS *************
            Dim ControlesNomes() As String = {""}
            Dim count As Integer = 0
            For Each ctrl As Object In FrmPrincipalV2.PnlGlobal.Controls
                ReDim Preserve ControlesNomes(count)
                ControlesNomes(count) = ctrl.name
                count += 1
            Next
            If count > 0 Then
                Dim Index As Integer
                For Index = LBound(ControlesNomes) To UBound(ControlesNomes)
                    If (Not FrmPrincipalV2.PnlGlobal.Controls.Find(ControlesNomes(Index), True).Length = 0) Then
                        FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(ControlesNomes(Index))
                    End If
                Next
            End If
            ' The next step, FrmEnviarTaxas2, replaces everything in PnlGlobal and is hosted as a
            ' non-top-level child filling the panel.
            If FormIsOpen(Application.OpenForms, GetType(FrmEnviarTaxas2)) Then
                'já foi criado
                Dim FormEnviarTaxasNT As New FrmEnviarTaxas2 With {.TopLevel = False, .AutoSize = True}
                FormEnviarTaxasNT.Dock = DockStyle.Fill
                FrmPrincipalV2.PnlGlobal.Controls.Add(FormEnviarTaxasNT)
                FormEnviarTaxasNT.Show()
            Else
                'pode criar
                Dim FormEnviaTaxas As New FrmEnviarTaxas2 With {.TopLevel = False, .AutoSize = True}
                FormEnviaTaxas.Dock = DockStyle.Fill
                FrmPrincipalV2.PnlGlobal.Controls.Add(FormEnviaTaxas)
                FormEnviaTaxas.Show()
            End If
        Else
            ' Reached when TTaxasIvaSend() is not above zero. The wizard stays on this step.
            MsgBox(Traducoes("Não existem registos para Enviar"), MsgBoxStyle.Information, Traducoes("INFORMAÇÃO"))
        End If
    End Sub

    '###### SELECT ###########
    Private Sub DGVTaxas_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVTaxas.CellClick

        '###### SELECT ###########
        If e.ColumnIndex = 4 Then
            ' Column index 4 is the fifth column in the designer order. Moving or adding columns
            ' in the designer moves this click target, and the cursor check in CellMouseEnter must
            ' stay in step. The SELECTED value goes through ToString before the Boolean
            ' conversion, so a bit value ("True"/"False") and a numeric string ("1"/"0") both
            ' convert.
            Dim VERSelected As Boolean = DGVTaxas.CurrentRow.Cells("SELECTED").Value.ToString

            Dim NumeroMOD As String = DGVTaxas.CurrentRow.Cells("Numero").Value

            If VERSelected = True Then
                '### ATUALIZAR MODELO ##
                Dim BDD As New SqlConnection(StrQueryLig)

                ' Criar o comando SQL PARA Atualizar Tabela Modelo #
                Dim COMANDOSSQLD As New SqlCommand("UPDATE TAXAS SET SELECTED = 0 WHERE CODEMPRESA = " & NEmpresa() & " AND NUMERO = CAST(@Numero AS INT)", BDD)
                ' NUMERO is matched numerically through CAST(@Numero AS INT). A value that cannot
                ' be cast to int makes the UPDATE fail instead of matching no rows.
                COMANDOSSQLD.Parameters.AddWithValue("@Numero", NumeroMOD)

                ' Abrir A Base de Dados #
                BDD.Open()
                ' Executa o comando SQL #
                COMANDOSSQLD.ExecuteNonQuery()
                ' Fecha a Base de Dados #
                BDD.Close()
                BDD.Dispose()

                '### CARREGAR DADOS DATAGRIDVIEW TAXAS ###
                Dim TABELA As String = "TAXAS"
                Dim ConexaoSQL As String = StrQueryLig
                ' Rebinding resets the grid's current row, so SelecaoLinha is called after the
                ' counter update to put the selection back on the clicked row.
                Dim StrComandeSQL As String = "SELECT SELECTED, ENVIAR, NUMERO, DESCRICAO FROM " & TABELA & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " ORDER BY CAST(NUMERO AS INT)"
                Dim BDados As New SqlConnection(ConexaoSQL)
                BDados.Open()
                Dim Comando As New SqlCommand(StrComandeSQL, BDados)
                Dim Datap As New SqlDataAdapter(Comando)
                Dim CommandBuilder As New SqlCommandBuilder(Datap)
                Dim DataSap As New DataSet()
                Datap.Fill(DataSap, TABELA)
                Dim DataTablep As DataTable = DataSap.Tables(TABELA)
                BDados.Close()
                BDados.Dispose()
                DGVTaxas.DataSource = DataSap.Tables(TABELA)
                DGVTaxas.ReadOnly = True
                DGVTaxas.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                DGVTaxas.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                DGVTaxas.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                DGVTaxas.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
                For LinCabe = 0 To DGVTaxas.Rows.Count - 1
                    With DGVTaxas.Rows(LinCabe)
                        .Height = 30
                    End With
                Next
                DGVTaxas.Focus()

                '#### TOTAL DE TAXAS EDITADAS #####
                If ToTalTaxEdit() = 0 Then
                    LblTodos_Click(LblTodos, Nothing)
                Else
                    If LblEditados.ForeColor = Color.Silver Then
                        LblContador.Text = Traducoes("Total") + " " + Traducoes("de") + " " + ToTalTaxasIvaDEL() + " " + Traducoes("Taxas") + " | " + ToTalTaxEdit() + " " + Traducoes("Editadas") + "/" + Traducoes("Seleccionadas")
                    Else
                        LblContador.Text = ToTalTaxEdit() + " " + Traducoes("Editadas") + "/" + Traducoes("Seleccionadas") + " " + Traducoes("de") + " " + ToTalTaxasIvaDEL() + " " + Traducoes("Taxas")
                    End If
                End If
                FilterDataF(TxtProcurarTaxas.Text)
                ' DESMARCAR LINHA ###
                ' The view and search kept by FilterDataF can leave no row, and then none is selected.
                If DGVTaxas.RowCount > 0 Then SelecaoLinha(e.RowIndex)
            Else
                '### ATUALIZAR MODELO ##
                Dim BDD As New SqlConnection(StrQueryLig)

                ' Criar o comando SQL PARA Atualizar Tabela Modelo #
                Dim COMANDOSSQLD As New SqlCommand("UPDATE TAXAS SET SELECTED = 1 WHERE CODEMPRESA = " & NEmpresa() & " AND NUMERO = CAST(@Numero AS INT)", BDD)
                COMANDOSSQLD.Parameters.AddWithValue("@Numero", NumeroMOD)

                ' Abrir A Base de Dados #
                BDD.Open()
                ' Executa o comando SQL #
                COMANDOSSQLD.ExecuteNonQuery()
                ' Fecha a Base de Dados #
                BDD.Close()
                BDD.Dispose()
                '### CARREGAR DADOS DATAGRIDVIEW TAXAS ###
                Dim TABELA As String = "TAXAS"
                Dim ConexaoSQL As String = StrQueryLig
                Dim StrComandeSQL As String = "SELECT SELECTED, ENVIAR, NUMERO, DESCRICAO FROM " & TABELA & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " ORDER BY CAST(NUMERO AS INT)"
                Dim BDados As New SqlConnection(ConexaoSQL)
                BDados.Open()
                Dim Comando As New SqlCommand(StrComandeSQL, BDados)
                Dim Datap As New SqlDataAdapter(Comando)
                Dim CommandBuilder As New SqlCommandBuilder(Datap)
                Dim DataSap As New DataSet()
                Datap.Fill(DataSap, TABELA)
                Dim DataTablep As DataTable = DataSap.Tables(TABELA)
                BDados.Close()
                BDados.Dispose()
                DGVTaxas.DataSource = DataSap.Tables(TABELA)
                DGVTaxas.ReadOnly = True
                DGVTaxas.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                DGVTaxas.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                DGVTaxas.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                DGVTaxas.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
                For LinCabe = 0 To DGVTaxas.Rows.Count - 1
                    With DGVTaxas.Rows(LinCabe)
                        .Height = 30
                    End With
                Next
                DGVTaxas.Focus()

                '#### TOTAL DE TAXAS EDITADAS #####
                If ToTalTaxEdit() = 0 Then
                    LblTodos_Click(LblTodos, Nothing)
                Else
                    If LblEditados.ForeColor = Color.Silver Then
                        LblContador.Text = Traducoes("Total") + " " + Traducoes("de") + " " + ToTalTaxasIvaDEL() + " " + Traducoes("Taxas") + " | " + ToTalTaxEdit() + " " + Traducoes("Editadas") + "/" + Traducoes("Seleccionadas")
                    Else
                        LblContador.Text = ToTalTaxEdit() + " " + Traducoes("Editadas") + "/" + Traducoes("Seleccionadas") + " " + Traducoes("de") + " " + ToTalTaxasIvaDEL() + " " + Traducoes("Taxas")
                    End If
                End If
                FilterDataF(TxtProcurarTaxas.Text)
                '# DESMARCAR LINHA ###
                If DGVTaxas.RowCount > 0 Then SelecaoLinha(e.RowIndex)
            End If
        End If
    End Sub
    '------------------------------------------------------
    Private Sub DGVTaxas_CellMouseEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGVTaxas.CellMouseEnter
        If e.ColumnIndex = 4 Then
            ' This must use the same column index as the click check in CellClick, so the hand
            ' cursor appears only where a click toggles SELECTED.
            Me.Cursor = Cursors.Hand
        Else
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub PBChkVer_Click(sender As Object, e As EventArgs) Handles PBChkVer.Click
        ' The explicit call makes sure the handler runs even if Checked already had this value.
        ' When the value does change, CheckedChanged has already run it once, so the same UPDATE
        ' and reload happen twice.
        ChKTodos.Checked = True
        ChKTodos_CheckedChanged(ChKTodos, Nothing)
    End Sub

    Private Sub PBChkGrey_Click(sender As Object, e As EventArgs) Handles PBChkGrey.Click
        ChKTodos.Checked = False
        ChKTodos_CheckedChanged(ChKTodos, Nothing)
    End Sub

    Private Sub PBEditados_Click(sender As Object, e As EventArgs) Handles PBEditados.Click
        LblTodos_Click(LblTodos, Nothing)
    End Sub

    Private Sub PBTodos_Click(sender As Object, e As EventArgs) Handles PBTodos.Click
        LblEditados_Click(LblEditados, Nothing)
    End Sub

    Private Sub Panel1_MouseHover(sender As Object, e As EventArgs) Handles PnlSelecao.MouseHover, PnlSuperior.MouseHover, PnlSuperiorBlack.MouseHover, Panel1.MouseHover, Panel3.MouseHover, Panel5.MouseHover, Panel9.MouseHover, Panel2.MouseHover
        '######### REMOVER PANEIS ABERTOS ###########
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)

    End Sub

    Private Sub DGVTaxas_CellMouseMove(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DGVTaxas.CellMouseMove
        '######### REMOVER PANEIS ABERTOS ###########
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        LblVoltar_Click(LblVoltar, Nothing)
    End Sub

    Private Sub PBCancelar_Click(sender As Object, e As EventArgs) Handles PBCancelar.Click
        LblVoltar_Click(LblVoltar, Nothing)
    End Sub

    Private Sub PictureBox9_Click(sender As Object, e As EventArgs) Handles PictureBox9.Click
        LblProximo_Click(LblProximo, Nothing)
    End Sub

    Private Sub PBEnviar_Click(sender As Object, e As EventArgs) Handles PBEnviar.Click
        LblProximo_Click(LblProximo, Nothing)
    End Sub

    Private Sub PictureBox4_MouseHover(sender As Object, e As EventArgs) Handles PictureBox4.MouseHover
        LblVoltar_MouseHover(LblVoltar, Nothing)
    End Sub

    Private Sub PictureBox4_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox4.MouseLeave
        LblVoltar_MouseLeave(LblVoltar, Nothing)
    End Sub

    Private Sub PictureBox9_MouseHover(sender As Object, e As EventArgs) Handles PictureBox9.MouseHover
        LblProximo_MouseHover(LblProximo, Nothing)
    End Sub

    ''' <summary>
    ''' This also handles PBEnviar.MouseLeave, since PBEnviar has no leave handler of its own.
    ''' </summary>
    Private Sub PictureBox9_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox9.MouseLeave, PBEnviar.MouseLeave
        LblProximo_MouseLeave(LblProximo, Nothing)
    End Sub


    '#>>>> FUNÇÃO DESMARCAR LINHA <<<<<<<<<
    Private Function SelecaoLinha(ByVal Linha)
        ' Linha is untyped and arrives as e.RowIndex. It is converted here so the fallback below
        ' can subtract from it.
        Dim LinhaSel As Integer = CInt(Linha)
        DGVTaxas.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        ' If the index is out of range after a reload, control jumps to the handler, which retries
        ' with the previous row.
        On Error GoTo Cabecalho
        DGVTaxas.CurrentCell = DGVTaxas(0, LinhaSel)
        Exit Function
        '### CABEÇALHO ####
Cabecalho:
        ' The retry runs inside the active error handler. If row Linha - 1 is also invalid, for
        ' example when the grid is empty and the index becomes -1, the error goes to the caller.
        LinhaSel = CInt(Linha - 1)
        DGVTaxas.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVTaxas.CurrentCell = DGVTaxas(0, LinhaSel)
    End Function

    '#### REMOVER COLUNAS QUE NÃO DEVEM SER SELECIONADAS COM O TECLADO #####
    Private Sub DGVTaxas_KeyDown(sender As Object, e As KeyEventArgs) Handles DGVTaxas.KeyDown
        ' Marking the key handled stops the grid from acting on Tab and Delete.
        If e.KeyCode = Keys.Tab Or e.KeyCode = Keys.Delete Then
            e.Handled = True
        End If
    End Sub
End Class
