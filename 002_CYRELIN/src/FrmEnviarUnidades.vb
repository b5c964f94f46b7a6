Imports System.Data.SqlClient

Public Class FrmEnviarUnidades
    Public Idioma As String
    Public Count As Integer = 0

    ''' <summary>
    ''' Load translates the captions, loads the units of company NEmpresa(), and picks the initial
    ''' view. It also applies the send permission.
    ''' </summary>
    Private Sub FrmEnviarUnidades_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '#### BUSCAR IDIOMA ####
        Idioma = My.Settings.Linguagem
        My.Settings.Save()
        Traducoes("")

        '#### Labels de Mensagens ###
        LblNome.Text = Traducoes("Enviar Unidades").ToUpper
        LblSelecTaxas.Text = Traducoes("Selecionar Unidades")
        LblSelecionar.Text = Traducoes("Selecionar Lojas")
        LblProgressoEnvio.Text = Traducoes("Progresso do Envio")
        LblTexto.Text = Traducoes("Lista de Unidades")
        LblIndicacao.Text = Traducoes("Selecione as unidades para enviar")
        ' Setting Text raises TextChanged, so this line already runs FilterDataF and one query
        ' before the grid load below.
        TxtProcurarUnidades.Text = Traducoes("Pesquisar")
        LblLegenda.Text = Traducoes("Editado")
        LblVoltar.Text = Traducoes("Voltar").ToUpper
        LblProximo.Text = Traducoes("Próximo Passo").ToUpper
        LblCCodigo.Text = Traducoes("Código")
        LBLCDescricao.Text = Traducoes("Descrição")
        LblTodos.Text = Traducoes("Todos")
        LblEditados.Text = Traducoes("Editadas") + "/" + Traducoes("Seleccionadas")

        'CABEÇALHO DESATIVADO
        DGVUnidades.ColumnHeadersVisible = False

        '### CORES DO DESIGN ####
        CorTextos_Vermelho(LblNome)
        CorFundo_Vermelho(OS1)
        CorFundo_Vermelho(Lbl1)
        CorTextos_Preto(LblVoltar)
        CorTextos_PretoMAX(LblProximo)

        'ARREDONDAR
        ArredondaObjetos(PnlSelecao)

        '### CARREGAR DADOS DATAGRIDVIEW UNIDADES ###
        Dim TABELA As String = "UNIDADES"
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
        DGVUnidades.DataSource = DataSap.Tables(TABELA)
        DGVUnidades.ReadOnly = True
        DGVUnidades.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVUnidades.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVUnidades.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVUnidades.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
        For LinCabe = 0 To DGVUnidades.Rows.Count - 1
            With DGVUnidades.Rows(LinCabe)
                .Height = 30
            End With
        Next
        DGVUnidades.AllowUserToResizeRows = False

        '### POR OMISSÃO O CHK TODOS É Falso ####
        ChKTodos.Checked = False

        '### SE NÃO EXISTIR UNIDADES EDITADAS MOSTRAR TODAS AUTOMATICAMENTE ####
        If ToTalUnidades() = 0 Then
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
    Private Sub FrmEnviarUnidades_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged

        '### AO MUDAR O TAMANHO REDIMENSIONAR O DGV ###
        For LinCabe = 0 To DGVUnidades.Rows.Count - 1
            With DGVUnidades.Rows(LinCabe)
                .Height = 30
            End With
        Next

    End Sub

    Private Sub TxtProcurarUnidades_TextChanged(sender As Object, e As EventArgs) Handles TxtProcurarUnidades.TextChanged
        ' Every keystroke runs a database query through FilterDataF. Text set from code does the
        ' same.
        FilterDataF(TxtProcurarUnidades.Text)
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
        If TxtProcurarUnidades.Text <> Traducoes("Pesquisar") And TxtProcurarUnidades.Text.Length > 0 And LblEditados.ForeColor = Color.Silver Then
            '### PESQUISAR PELA DESCRICAO E PELA UNIDADE
            StrComandeSQL = "SELECT SELECTED, ENVIAR, NUMERO, DESCRICAO FROM UNIDADES WITH (NOLOCK) WHERE (DESCRICAO Like '%' + @Procurar + '%' OR NUMERO Like '%' + @Procurar + '%' Or CASASDECIMAIS Like '%' + @Procurar + '%') AND CODEMPRESA = " & NEmpresa() & " ORDER BY Cast(NUMERO As INT)"
            '### APARECER BOTÃO APAGAR TEXTO ###
            PBApagarPesquisa.Visible = True
        Else '### CASO O VALOR DO TEXTO PESQUISAR NÃO CONSTE ###
            ' In the Editados view, the search keeps only rows with ENVIAR = 1 or SELECTED = 1.
            If LblEditados.ForeColor = Color.Black And (ValoraProcurar <> Traducoes("Pesquisar") And ValoraProcurar <> "") Then
                StrComandeSQL = "SELECT SELECTED, ENVIAR, NUMERO, DESCRICAO FROM UNIDADES WITH (NOLOCK) WHERE (DESCRICAO Like '%' + @Procurar + '%' OR NUMERO Like '%' + @Procurar + '%') AND (ENVIAR = 1 OR SELECTED = 1) AND CODEMPRESA = " & NEmpresa()
                '### APARECER BOTÃO APAGAR TEXTO ###
                PBApagarPesquisa.Visible = True
            Else '### PESQUISAR POR TODAS AS TAXAS ###  
                If LblEditados.ForeColor = Color.Black Then
                    ' The placeholder text is treated as no search. An empty @Procurar makes the
                    ' pattern '%%', which matches every edited or selected row whose DESCRICAO or
                    ' NUMERO is not null.
                    If ValoraProcurar.Trim = Traducoes("Pesquisar") Then ValoraProcurar = ""
                    StrComandeSQL = "SELECT SELECTED, ENVIAR, NUMERO, DESCRICAO FROM UNIDADES WITH (NOLOCK) WHERE (DESCRICAO Like '%' + @Procurar + '%' OR NUMERO Like '%' + @Procurar + '%') AND (ENVIAR = 1 OR SELECTED = 1) AND CODEMPRESA = " & NEmpresa()
                    '### APARECER BOTÃO APAGAR TEXTO ###
                    PBApagarPesquisa.Visible = True
                Else
                    '####### COMANDO PARA PESQUISAR TODAS AS UNIDADES #####
                    StrComandeSQL = "SELECT SELECTED, ENVIAR, NUMERO, DESCRICAO FROM UNIDADES WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " ORDER BY Cast(NUMERO As INT)"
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
        DGVUnidades.DataSource = DataSap
        DGVUnidades.ReadOnly = True
        DGVUnidades.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVUnidades.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVUnidades.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVUnidades.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
        '#### DEFINIR A ALTURA DAS LINHAS #####
        For LinCabe = 0 To DGVUnidades.Rows.Count - 1
            With DGVUnidades.Rows(LinCabe)
                .Height = 30
            End With
        Next
    End Sub

    Private Sub PBApagarPesquisa_Click(sender As Object, e As EventArgs) Handles PBApagarPesquisa.Click
        ' Resetting to the placeholder raises TextChanged and reloads this instance before it is
        ' removed below.
        TxtProcurarUnidades.Text = Traducoes("Pesquisar")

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
        ' Both branches do the same thing: a new FrmEnviarUnidades is docked as a non-top-level child
        ' of PnlGlobal, replacing this instance.
        If FormIsOpen(Application.OpenForms, GetType(FrmEnviarUnidades)) Then
            'já foi criado
            Dim FormEnviarUnidadesNT As New FrmEnviarUnidades With {.TopLevel = False, .AutoSize = True}
            FormEnviarUnidadesNT.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FormEnviarUnidadesNT)
            FormEnviarUnidadesNT.Show()
        Else
            'pode criar
            Dim FormEnviarUnidades As New FrmEnviarUnidades With {.TopLevel = False, .AutoSize = True}
            FormEnviarUnidades.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FormEnviarUnidades)
            FormEnviarUnidades.Show()
        End If
        ' This instance has already been removed from PnlGlobal, so the focus goes to a grid that
        ' is no longer shown.
        DGVUnidades.Focus()
    End Sub

    Private Sub TxtProcurarUnidades_Enter(sender As Object, e As EventArgs) Handles TxtProcurarUnidades.Enter
        ' Clearing the placeholder raises TextChanged with "", which reloads the grid for the
        ' current mode.
        If TxtProcurarUnidades.Text = Traducoes("Pesquisar") Then
            TxtProcurarUnidades.Text = ""
        End If
    End Sub

    Private Sub DGVUnidades_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVUnidades.CellContentClick
        ' Restoring the placeholder after a grid click raises TextChanged and reloads the grid.
        Dim VALTEXTO As String = TxtProcurarUnidades.Text
        If VALTEXTO.Length = 0 Then
            TxtProcurarUnidades.Text = Traducoes("Pesquisar")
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
    ''' Going back reopens FrmUnidadesV2 in PnlGlobal and restores the side menu state for
    ''' Unidades.
    ''' </summary>
    Private Sub LblVoltar_Click(sender As Object, e As EventArgs) Handles LblVoltar.Click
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

        ' Going back replaces the panel contents with FrmUnidadesV2. Both branches create a new
        ' instance.
        If FormIsOpen(Application.OpenForms, GetType(FrmUnidadesV2)) Then
            'já foi criado
            Dim FormUnidadesNT As New FrmUnidadesV2 With {.TopLevel = False, .AutoSize = True}
            FormUnidadesNT.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FormUnidadesNT)
            FormUnidadesNT.Show()
        Else
            'pode criar
            Dim FormUnidades As New FrmUnidadesV2 With {.TopLevel = False, .AutoSize = True}
            FormUnidades.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FormUnidades)
            FormUnidades.Show()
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
        CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnTaxas)
        CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnTaxas)
        ' The side menu is repainted so that only the Unidades entries show as active and the others
        ' return to grey.
        CorTextos_Branco(FrmPrincipalV2.BtnUnidades)
        CorTextos_Branco(FrmPrincipalV2.BtnUnidadesV2)
        CorFundo_PretoMAX(FrmPrincipalV2.BtnUnidades)
        CorFundo_PretoMAXPNL2(FrmPrincipalV2.PnlUnidadesV2)
        CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnUtilizadores)
        CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnUtilizadores)

        '#### DIMENSION TOP DA BARRA ####
        FrmPrincipalV2.PnlBarraBotoes.Height = FrmPrincipalV2.BtnUnidades.Height
        FrmPrincipalV2.PnlBarraBotoes.Top = FrmPrincipalV2.BtnUnidades.Top

        '### COR DA BARRA BOTÕES ###
        FrmPrincipalV2.BtnArtigos.BackgroundImage = My.Resources.artigos_menu_color_50x50
        FrmPrincipalV2.BtnFamilias.BackgroundImage = My.Resources.familia_menu_color_50x50
        FrmPrincipalV2.BtnLojas.BackgroundImage = My.Resources.loja_menu_color_50x50
        FrmPrincipalV2.BtnDepartamentos.BackgroundImage = My.Resources.departamento_menu_color_50x50
        FrmPrincipalV2.BtnTaxas.BackgroundImage = My.Resources.taxa_menu_color_50x50

        FrmPrincipalV2.BtnUnidades.BackgroundImage = My.Resources.unidades_menu_branco_50x50
        CorFundo_Vermelho(FrmPrincipalV2.BtnUnidades)
        CorTextos_Branco(FrmPrincipalV2.BtnUnidades)

        FrmPrincipalV2.BtnUtilizadores.BackgroundImage = My.Resources.utilizadores_menu_color_50x50
        CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnFamiliasV2)
        CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnLojasV2)
        CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnDepartamentosV2)
        CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnTaxasV2)
        CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnUtilizadoresV2)
    End Sub

    ''' <summary>
    ''' Images are drawn for the Enviar and Selected columns from their stored values. Selected rows
    ''' are shown in bold with the white Enviar dot.
    ''' </summary>
    Private Sub DGVUnidades_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGVUnidades.CellFormatting
        '### ZEBRA ###
        Dim cor As Color = Color.White
        ' This recolours every row for each formatted cell, so the zebra stays correct after
        ' sorting or reloading, at a cost that grows with the row count.
        For Each row As DataGridViewRow In DGVUnidades.Rows
            row.DefaultCellStyle.BackColor = cor
            cor = If(cor = Color.White, Color.WhiteSmoke, Color.White)
        Next

        '#MUDAR O TIPO DE LETRA QUANDO SELECIONA O ARTIGO
        Dim FontBold As Font = New Font(DGVUnidades.Font, FontStyle.Bold)
        If DGVUnidades.Rows(e.RowIndex).Selected Then
            e.CellStyle.Font = FontBold
            If DGVUnidades.Columns(e.ColumnIndex).Name = "Enviar" Then

                If e.Value IsNot Nothing Then
                    If CInt(e.Value) = True Then
                        e.Value = My.Resources.circulo_5x5_Bra
                    Else
                        ' A 1x1 bitmap keeps an image cell blank. An image column with no image
                        ' shows its default placeholder picture.
                        e.Value = New Bitmap(1, 1)
                    End If
                End If
            End If

            'SELECT
            If DGVUnidades.Columns(e.ColumnIndex).Name = "Selected" Then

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
            FontBold = New Font(DGVUnidades.Font, FontStyle.Bold)

            'ENVIAR
            If DGVUnidades.Columns(e.ColumnIndex).Name = "Enviar" Then

                If e.Value IsNot Nothing Then
                    If CInt(e.Value) = True Then
                        e.Value = My.Resources.circulo_5x5_Ver
                    Else
                        e.Value = New Bitmap(1, 1)
                    End If
                End If
            End If

            'SELECT
            If DGVUnidades.Columns(e.ColumnIndex).Name = "Selected" Then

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
        '### TODAS AS UNIDADES COM CHECK VER ###
        If ChKTodos.Checked = True Then
            ' Checked = True means every unit is cleared (SELECTED = 0) and the grey icon is
            ' shown. Unchecked means every unit is selected.
            PBChkGrey.Visible = True
            PBChkVer.Visible = False
            '### DESMARCAR TODAS AS UNIDADES ###
            Dim BDD As New SqlConnection(StrQueryLig)
            ' This affects every unit of the company, not only the rows shown by the current
            ' search or filter.
            Dim COMANDOSSQLD As New SqlCommand("UPDATE UNIDADES SET SELECTED = 0 WHERE CODEMPRESA = " & NEmpresa(), BDD)
            BDD.Open()
            COMANDOSSQLD.ExecuteNonQuery()
            BDD.Close()
            BDD.Dispose()
            '### CARREGAR DADOS DATAGRIDVIEW UNIDADES ###
            Dim TABELA As String = "UNIDADES"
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
            DGVUnidades.DataSource = DataSap.Tables(TABELA)
            DGVUnidades.ReadOnly = True
            DGVUnidades.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGVUnidades.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVUnidades.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVUnidades.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
            For LinCabe = 0 To DGVUnidades.Rows.Count - 1
                With DGVUnidades.Rows(LinCabe)
                    .Height = 30
                End With
            Next
            DGVUnidades.Focus()
            LblTodos_Click(LblTodos, Nothing)
        Else
            PBChkGrey.Visible = False
            PBChkVer.Visible = True
            '### MARCAR TODAS AS UNIDADES ###
            Dim BDD As New SqlConnection(StrQueryLig)
            Dim COMANDOSSQLD As New SqlCommand("UPDATE UNIDADES SET SELECTED = 1 WHERE CODEMPRESA = " & NEmpresa(), BDD)
            BDD.Open()
            COMANDOSSQLD.ExecuteNonQuery()
            BDD.Close()
            BDD.Dispose()
            '### CARREGAR DADOS DATAGRIDVIEW UNIDADES ###
            Dim TABELA As String = "UNIDADES"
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
            DGVUnidades.DataSource = DataSap.Tables(TABELA)
            DGVUnidades.ReadOnly = True
            DGVUnidades.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGVUnidades.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVUnidades.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVUnidades.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
            For LinCabe = 0 To DGVUnidades.Rows.Count - 1
                With DGVUnidades.Rows(LinCabe)
                    .Height = 30
                End With
            Next
            DGVUnidades.Focus()
            LblTodos_Click(LblTodos, Nothing)
        End If
    End Sub

    Private Sub LblEditados_Click(sender As Object, e As EventArgs) Handles LblEditados.Click
        PBEditados.Visible = True
        PBTodos.Visible = False

        ' These colours are the mode flag read by FilterDataF and by the counter formatting.
        LblEditados.ForeColor = Color.Black
        LblTodos.ForeColor = Color.Silver
        '### CARREGAR DADOS DATAGRIDVIEW UNIDADES ###
        Dim TABELA As String = "UNIDADES"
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
        DGVUnidades.DataSource = DataSap.Tables(TABELA)
        DGVUnidades.ReadOnly = True
        DGVUnidades.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVUnidades.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVUnidades.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVUnidades.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
        '##### RESOLVER BUG SCROLL DATAGRIDVIEW ####
        SetDoubleBuffered(DGVUnidades)
        '### TIRAR BORDA ESCURA DGV ###
        DGVUnidades.RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
        For LinCabe = 0 To DGVUnidades.Rows.Count - 1
            With DGVUnidades.Rows(LinCabe)
                .Height = 30
            End With
        Next
        DGVUnidades.Focus()

        '#### TOTAL DE UNIDADES EDITADAS #####
        If ToTalUnidades() = 0 Then
            LblTodos_Click(LblTodos, Nothing)
        Else
            If LblEditados.ForeColor = Color.Silver Then
                LblContador.Text = Traducoes("Total") & " " & Traducoes("de") & " " & ToTalUnidadesDEL() & " " & Traducoes("Unidades") & " | " & ToTalUnidades() & " " & Traducoes("Editadas") & "/" & Traducoes("Seleccionadas")
            Else
                LblContador.Text = ToTalUnidades() & " " & Traducoes("Editadas") & "/" & Traducoes("Seleccionadas") & " " & Traducoes("de") & " " & ToTalUnidadesDEL() & " " & Traducoes("Unidades")
            End If
        End If
        SetDoubleBuffered(DGVUnidades)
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
    ''' Switches to all units of the company and refreshes the counter.
    ''' </summary>
    Private Sub LblTodos_Click(sender As Object, e As EventArgs) Handles LblTodos.Click
        PBTodos.Visible = True
        PBEditados.Visible = False

        LblEditados.ForeColor = Color.Silver
        LblTodos.ForeColor = Color.Black
        '### CARREGAR DADOS DATAGRIDVIEW UNIDADES ###
        Dim TABELA As String = "UNIDADES"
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
        DGVUnidades.DataSource = DataSap.Tables(TABELA)
        DGVUnidades.ReadOnly = True
        DGVUnidades.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVUnidades.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVUnidades.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVUnidades.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
        '##### RESOLVER BUG SCROLL DATAGRIDVIEW ####
        SetDoubleBuffered(DGVUnidades)
        DGVUnidades.RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
        For LinCabe = 0 To DGVUnidades.Rows.Count - 1
            With DGVUnidades.Rows(LinCabe)
                .Height = 30
            End With
        Next
        DGVUnidades.Focus()

        '#### TOTAL DE UNIDADES EDITADAS #####
        If LblEditados.ForeColor = Color.Silver Then
            LblContador.Text = Traducoes("Total") & " " & Traducoes("de") & " " & ToTalUnidadesDEL() & " " & Traducoes("Unidades") & " | " & ToTalUnidades() & " " & Traducoes("Editadas") & "/" & Traducoes("Seleccionadas")
        Else
            LblContador.Text = ToTalUnidades() & " " & Traducoes("Editadas") & "/" & Traducoes("Seleccionadas") & " " & Traducoes("de") & " " & ToTalUnidadesDEL() & " " & Traducoes("Unidades")
        End If
        SetDoubleBuffered(DGVUnidades)
    End Sub

    ''' <summary>
    ''' The wizard advances only when ToTalUnidades() reports something to send.
    ''' </summary>
    Private Sub LblProximo_Click(sender As Object, e As EventArgs) Handles LblProximo.Click
        '### VERIFICAR QUANTAS UNIDADES FORAM ENVIADAS ###
        If ToTalUnidades() > 0 Then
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
            ' The next step, FrmEnviarUnidades2, replaces everything in PnlGlobal and is hosted as a
            ' non-top-level child filling the panel.
            If FormIsOpen(Application.OpenForms, GetType(FrmEnviarUnidades2)) Then
                'já foi criado
                Dim FormEnviarUnidadesNT As New FrmEnviarUnidades2 With {.TopLevel = False, .AutoSize = True}
                FormEnviarUnidadesNT.Dock = DockStyle.Fill
                FrmPrincipalV2.PnlGlobal.Controls.Add(FormEnviarUnidadesNT)
                FormEnviarUnidadesNT.Show()
            Else
                'pode criar
                Dim FormEnviaUnidades As New FrmEnviarUnidades2 With {.TopLevel = False, .AutoSize = True}
                FormEnviaUnidades.Dock = DockStyle.Fill
                FrmPrincipalV2.PnlGlobal.Controls.Add(FormEnviaUnidades)
                FormEnviaUnidades.Show()
            End If
        Else
            ' Reached when ToTalUnidades() is not above zero. The wizard stays on this step.
            MsgBox(Traducoes("Não existem registos para Enviar"), MsgBoxStyle.Information, Traducoes("INFORMAÇÃO"))
        End If
    End Sub

    '###### SELECT ###########
    Private Sub DGVUnidades_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVUnidades.CellClick

        '###### SELECT ###########
        If e.ColumnIndex = 4 Then
            ' Column index 4 is the fifth column in the designer order. Moving or adding columns
            ' in the designer moves this click target, and the cursor check in CellMouseEnter must
            ' stay in step. The SELECTED value goes through ToString before the Boolean
            ' conversion, so a bit value ("True"/"False") and a numeric string ("1"/"0") both
            ' convert.
            Dim VERSelected As Boolean = DGVUnidades.CurrentRow.Cells("SELECTED").Value.ToString

            Dim NumeroMOD As String = DGVUnidades.CurrentRow.Cells("Numero").Value

            If VERSelected = True Then
                '### ATUALIZAR MODELO ##
                Dim BDD As New SqlConnection(StrQueryLig)

                ' Criar o comando SQL PARA Atualizar Tabela Modelo #
                Dim COMANDOSSQLD As New SqlCommand("UPDATE UNIDADES SET SELECTED = 0 WHERE CODEMPRESA = " & NEmpresa() & " AND NUMERO = CAST(@Numero AS INT)", BDD)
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

                '### CARREGAR DADOS DATAGRIDVIEW UNIDADES ###
                Dim TABELA As String = "UNIDADES"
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
                DGVUnidades.DataSource = DataSap.Tables(TABELA)
                DGVUnidades.ReadOnly = True
                DGVUnidades.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                DGVUnidades.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                DGVUnidades.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                DGVUnidades.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
                For LinCabe = 0 To DGVUnidades.Rows.Count - 1
                    With DGVUnidades.Rows(LinCabe)
                        .Height = 30
                    End With
                Next
                DGVUnidades.Focus()

                '#### TOTAL DE UNIDADES EDITADAS #####
                If ToTalUnidades() = 0 Then
                    LblTodos_Click(LblTodos, Nothing)
                Else
                    If LblEditados.ForeColor = Color.Silver Then
                        LblContador.Text = Traducoes("Total") & " " & Traducoes("de") & " " & ToTalUnidadesDEL() & " " & Traducoes("Unidades") & " | " & ToTalUnidades() & " " & Traducoes("Editadas") & "/" & Traducoes("Seleccionadas")
                    Else
                        LblContador.Text = ToTalUnidades() & " " & Traducoes("Editadas") & "/" & Traducoes("Seleccionadas") & " " & Traducoes("de") & " " & ToTalUnidadesDEL() & " " & Traducoes("Unidades")
                    End If
                End If
                ' DESMARCAR LINHA ###
                SelecaoLinha(e.RowIndex)
            Else
                '### ATUALIZAR MODELO ##
                Dim BDD As New SqlConnection(StrQueryLig)

                ' Criar o comando SQL PARA Atualizar Tabela Modelo #
                Dim COMANDOSSQLD As New SqlCommand("UPDATE UNIDADES SET SELECTED = 1 WHERE CODEMPRESA = " & NEmpresa() & " AND NUMERO = CAST(@Numero AS INT)", BDD)
                COMANDOSSQLD.Parameters.AddWithValue("@Numero", NumeroMOD)

                ' Abrir A Base de Dados #
                BDD.Open()
                ' Executa o comando SQL #
                COMANDOSSQLD.ExecuteNonQuery()
                ' Fecha a Base de Dados #
                BDD.Close()
                BDD.Dispose()
                '### CARREGAR DADOS DATAGRIDVIEW UNIDADES ###
                Dim TABELA As String = "UNIDADES"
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
                DGVUnidades.DataSource = DataSap.Tables(TABELA)
                DGVUnidades.ReadOnly = True
                DGVUnidades.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                DGVUnidades.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                DGVUnidades.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                DGVUnidades.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
                For LinCabe = 0 To DGVUnidades.Rows.Count - 1
                    With DGVUnidades.Rows(LinCabe)
                        .Height = 30
                    End With
                Next
                DGVUnidades.Focus()

                '#### TOTAL DE UNIDADES EDITADAS #####
                If ToTalUnidades() = 0 Then
                    LblTodos_Click(LblTodos, Nothing)
                Else
                    If LblEditados.ForeColor = Color.Silver Then
                        LblContador.Text = Traducoes("Total") & " " & Traducoes("de") & " " & ToTalUnidadesDEL() & " " & Traducoes("Unidades") & " | " & ToTalUnidades() & " " & Traducoes("Editadas") & "/" & Traducoes("Seleccionadas")
                    Else
                        LblContador.Text = ToTalUnidades() & " " & Traducoes("Editadas") & "/" & Traducoes("Seleccionadas") & " " & Traducoes("de") & " " & ToTalUnidadesDEL() & " " & Traducoes("Unidades")
                    End If
                End If
                '# DESMARCAR LINHA ###
                SelecaoLinha(e.RowIndex)
            End If
        End If
    End Sub
    '------------------------------------------------------
    Private Sub DGVUnidades_CellMouseEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGVUnidades.CellMouseEnter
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

    Private Sub DGVUnidades_CellMouseMove(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DGVUnidades.CellMouseMove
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
        DGVUnidades.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        ' If the index is out of range after a reload, control jumps to the handler, which retries
        ' with the previous row.
        On Error GoTo Cabecalho
        DGVUnidades.CurrentCell = DGVUnidades(0, LinhaSel)
        Exit Function
        '### CABEÇALHO ####
Cabecalho:
        ' The retry runs inside the active error handler. If row Linha - 1 is also invalid, for
        ' example when the grid is empty and the index becomes -1, the error goes to the caller.
        LinhaSel = CInt(Linha - 1)
        DGVUnidades.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVUnidades.CurrentCell = DGVUnidades(0, LinhaSel)
    End Function

    '#### REMOVER COLUNAS QUE NÃO DEVEM SER SELECIONADAS COM O TECLADO #####
    Private Sub DGVUnidades_KeyDown(sender As Object, e As KeyEventArgs) Handles DGVUnidades.KeyDown
        ' Marking the key handled stops the grid from acting on Tab and Delete.
        If e.KeyCode = Keys.Tab Or e.KeyCode = Keys.Delete Then
            e.Handled = True
        End If
    End Sub
End Class
