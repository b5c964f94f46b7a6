Imports System.Reflection

''' <summary>
''' Step 1 of the send flow. Lists the company's UTILIZADORES rows with their SELECTED and ENVIAR
''' flags. Every change is written straight to SQL Server, and the grid is then rebound from a fresh
''' query.
''' </summary>
Public Class FrmEnviarOperadores

    'VARIÁVEIS GLOBAIS
    Public Idioma As String
    Public Count As Integer = 0
    Private FonteNegrito As Font

    Private Sub FrmEnviarOperadores_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Idioma = My.Settings.Linguagem
        My.Settings.Save()
        ClsIdioma.Traducoes("")
        LblNome.Text = ClsIdioma.Traducoes("Enviar").ToUpper & " " & ClsIdioma.Traducoes("Operadores").ToUpper

        LblSelecTaxas.Text = ClsIdioma.Traducoes("Selecionar") & " " & ClsIdioma.Traducoes("Operadores")
        LblSelecionar.Text = ClsIdioma.Traducoes("Selecionar Lojas")
        LblProgressoEnvio.Text = ClsIdioma.Traducoes("Progresso do Envio")

        LblTexto.Text = ClsIdioma.Traducoes("Lista de Operadores")
        LblIndicacao.Text = ClsIdioma.Traducoes("Selecione os operadores para enviar")
        ' Setting this text raises TextChanged, so FilterDataF already runs here. It runs in the
        ' all view, because LblEditados is still Silver from the designer.
        TxtProcurarTaxas.Text = ClsIdioma.Traducoes("Pesquisar")
        LblLegenda.Text = ClsIdioma.Traducoes("Editado")

        LblVoltar.Text = ClsIdioma.Traducoes("Voltar").ToUpper
        LblProximo.Text = ClsIdioma.Traducoes("Próximo Passo").ToUpper

        LblCCodigo.Text = ClsIdioma.Traducoes("Código")
        LBLCDescricao.Text = ClsIdioma.Traducoes("Nome")
        LblTodos.Text = ClsIdioma.Traducoes("Todos")
        LblEditados.Text = ClsIdioma.Traducoes("Editados") & "/" & ClsIdioma.Traducoes("Seleccionados")

        ' Headers stay hidden; the Código and Nome captions are labels in Panel1 above the grid.
        DGVOperadores.ColumnHeadersVisible = False

        'CORES
        ClsCores.CorTextos_Vermelho(LblNome)
        ClsCores.CorFundo_Vermelho(OS1)
        ClsCores.CorFundo_Vermelho(Lbl1)
        ClsCores.CorTextos_Preto(LblVoltar)
        ClsCores.CorTextos_PretoMAX(LblProximo)

        ClsRoundObjetos.ArredondaObjetos(PnlSelecao)

        'LISTAR OPERADORES ---------------------------------------
        Dim DsDados As DataSet
        Dim sqlDA As SqlClient.SqlDataAdapter
        Dim sqlCMD As SqlClient.SqlCommand
        Dim cb As SqlClient.SqlCommandBuilder
        Dim STR_NomeTabela As String = "UTILIZADORES"
        Dim STR_Ligacao As String = ClsLigacaoSql.StrQueryLig

        ' NOLOCK reads without shared locks and can return uncommitted rows. CAST(NUMERO AS INT)
        ' sorts numerically, so 2 comes before 10. A NUMERO that is not an integer makes the query
        ' fail with a conversion error.
        Dim STR_Query As String = "SELECT SELECTED, ENVIAR, NUMERO, NOME FROM " & STR_NomeTabela & " WITH (NOLOCK) " &
            "WHERE CODEMPRESA = " & NEmpresa() & " ORDER BY CAST(NUMERO AS INT)"


        Dim PSQL_Conexao As New SqlClient.SqlConnection(STR_Ligacao)


        PSQL_Conexao.Open()
        sqlCMD = New SqlClient.SqlCommand(STR_Query, PSQL_Conexao)
        sqlDA = New SqlClient.SqlDataAdapter(sqlCMD)
        cb = New SqlClient.SqlCommandBuilder(sqlDA)
        DsDados = New DataSet()
        sqlDA.Fill(DsDados, STR_NomeTabela)
        Dim dt1 As DataTable
        dt1 = DsDados.Tables(STR_NomeTabela)

        PSQL_Conexao.Close()
        PSQL_Conexao.Dispose()

        '-----------------------------------------------------

        DGVOperadores.DataSource = DsDados.Tables(STR_NomeTabela)
        DGVOperadores.ReadOnly = True
        DGVOperadores.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVOperadores.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVOperadores.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVOperadores.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
        '-------------------
        For i As Integer = 0 To DGVOperadores.Rows.Count - 1
            With DGVOperadores.Rows(i)

                ' Rebinding the DataSource recreates the rows at the default height, so every
                ' reload in this form repeats the 30 pixel loop.
                .Height = 30
            End With
        Next

        DGVOperadores.AllowUserToResizeRows = False

        ' Checked is False by default, so no CheckedChanged fires here and no SELECTED values are
        ' written on load.
        ChKTodos.Checked = False

        ' Opens in the edited view only when ToTalOperadoresEdit is not zero. LblEditados_Click
        ' also falls back to the all view on zero, so either path ends with a bound grid and a
        ' counter.
        If CDbl(ToTalOperadoresEdit()) = 0 Then
            LblTodos_Click(LblTodos, Nothing)
        Else
            LblEditados_Click(LblEditados, Nothing)
        End If

    End Sub

    Private Sub FrmEnviarOperadores_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        ' Reapplies the 30 pixel row height after a resize.
        For i As Integer = 0 To DGVOperadores.Rows.Count - 1
            With DGVOperadores.Rows(i)
                .Height = 30
            End With
        Next
    End Sub


    Private Sub FrmEnviarOperadores_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        If FonteNegrito IsNot Nothing Then FonteNegrito.Dispose()
    End Sub

    Private Sub TxtProcurarTaxas_TextChanged(sender As Object, e As EventArgs) Handles TxtProcurarTaxas.TextChanged
        FilterDataF(TxtProcurarTaxas.Text)
    End Sub

    ''' <summary>
    ''' Rebinds the grid for the current search text and view, and shows the clear-search picture
    ''' only while a filtered query is active.
    ''' </summary>
    Public Sub FilterDataF(ValoraProcurar As String)
        Dim STR_Ligacao As String = ClsLigacaoSql.StrQueryLig

        Dim Query As String

        ' The view is read from LblEditados.ForeColor. Silver means the all-operators view and
        ' Black means the edited view, as set by LblTodos_Click and LblEditados_Click. Changing
        ' those colours changes which query runs here.
        If TxtProcurarTaxas.Text <> ClsIdioma.Traducoes("Pesquisar") And TxtProcurarTaxas.Text.Length > 0 And LblEditados.ForeColor = Color.Silver Then
            ' Search in the all view matches the text as a substring of NOME or NUMERO.
            Query = "SELECT SELECTED, ENVIAR, NUMERO, NOME FROM UTILIZADORES WITH (NOLOCK) " &
            "WHERE (NOME Like '%' + @Procurar + '%' OR NUMERO Like '%' + @Procurar + '%') AND CODEMPRESA = " & NEmpresa() & " " &
            "ORDER BY Cast(NUMERO As INT)"

            PBApagarPesquisa.Visible = True

        ElseIf LblEditados.ForeColor = Color.Black And (ValoraProcurar <> ClsIdioma.Traducoes("Pesquisar") And ValoraProcurar <> "") Then

            ' This filtered edited view keeps rows with ENVIAR = 1 or SELECTED = 1, as in
            ' LblEditados_Click, ordered by NUMERO.
            Query = "SELECT SELECTED, ENVIAR, NUMERO, NOME FROM UTILIZADORES WITH (NOLOCK) " &
                "WHERE (NOME Like '%' + @Procurar + '%' OR NUMERO Like '%' + @Procurar + '%') AND (ENVIAR = 1 OR SELECTED = 1) AND CODEMPRESA = " & NEmpresa() & " " &
                "ORDER BY Cast(NUMERO As INT)"
            PBApagarPesquisa.Visible = True

        ElseIf LblEditados.ForeColor = Color.Black Then

            ' The placeholder text counts as no search.
            If ValoraProcurar.Trim = ClsIdioma.Traducoes("Pesquisar") Then ValoraProcurar = ""
            ' An empty @Procurar makes the pattern '%%', which matches every row whose NOME or
            ' NUMERO is not NULL. This lists the company's edited or selected rows, as
            ' LblEditados_Click does.
            Query = "SELECT SELECTED, ENVIAR, NUMERO, NOME FROM UTILIZADORES WITH (NOLOCK) " &
                "WHERE (NOME Like '%' + @Procurar + '%' OR NUMERO Like '%' + @Procurar + '%') AND (ENVIAR = 1 OR SELECTED = 1) AND CODEMPRESA = " & NEmpresa() & " " &
                "ORDER BY Cast(NUMERO As INT)"
            PBApagarPesquisa.Visible = True
        Else
            Query = "SELECT SELECTED, ENVIAR, NUMERO, NOME FROM UTILIZADORES WITH (NOLOCK) " &
                "WHERE CODEMPRESA = " & NEmpresa() & " ORDER BY Cast(NUMERO As INT)"
            PBApagarPesquisa.Visible = False
        End If

        Dim STR_Conexao As New SqlClient.SqlConnection(STR_Ligacao)


        Dim SQL_Cmd As New SqlClient.SqlCommand(Query, STR_Conexao)
        ' A Nothing search becomes an empty string. The parameter is added on every branch; the
        ' last query does not use it, and SQL Server accepts the extra parameter.
        SQL_Cmd.Parameters.AddWithValue("@Procurar", If(ValoraProcurar, ""))

        Dim SQL_Adapt As New SqlClient.SqlDataAdapter(SQL_Cmd)
        Dim Dt As New DataTable
        SQL_Adapt.Fill(Dt)

        STR_Conexao.Close()
        STR_Conexao.Dispose()

        DGVOperadores.DataSource = Dt
        DGVOperadores.ReadOnly = True
        DGVOperadores.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        DGVOperadores.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVOperadores.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVOperadores.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        For i As Integer = 0 To DGVOperadores.Rows.Count - 1
            With DGVOperadores.Rows(i)
                .Height = 30
            End With
        Next
    End Sub

    Private Sub PBApagarPesquisa_Click(sender As Object, e As EventArgs) Handles PBApagarPesquisa.Click
        ' Restoring the placeholder raises TextChanged and runs FilterDataF before this form is
        ' replaced by a fresh instance.
        TxtProcurarTaxas.Text = ClsIdioma.Traducoes("Pesquisar")
        'Form PrincipalV2
        Dim NomePainel() As String = {""}
        Dim Num As Integer = 0

        ' Names are collected first because removing controls while enumerating PnlGlobal.Controls
        ' would change the collection mid-loop. The array starts as {""} and is only walked when
        ' at least one control was found.
        For Each fmr In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve NomePainel(Num)
            NomePainel(Num) = fmr.name
            Num = Num + 1
        Next

        If Num > 0 Then
            For Num = LBound(NomePainel) To UBound(NomePainel)
                ' Controls.Find throws on an empty key, so every control placed in PnlGlobal must
                ' have a Name. RemoveByKey takes the first match; a duplicated name is listed once
                ' per control, so all copies go.
                If FrmPrincipalV2.PnlGlobal.Controls.Find(NomePainel(Num), True).Length > 0 Then
                    Dim Removido As Control = FrmPrincipalV2.PnlGlobal.Controls(NomePainel(Num))
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(NomePainel(Num))
                    ' This form is among them, so hosted forms are disposed once the click has
                    ' finished, not while its handler still runs.
                    If TypeOf Removido Is Form Then FrmPrincipalV2.BeginInvoke(New MethodInvoker(AddressOf Removido.Dispose))

                End If
            Next
        End If

        If FormIsOpen(System.Windows.Forms.Application.OpenForms, GetType(FrmEnviarOperadores)) = True Then
            ' TopLevel must be False before a form can be added to a panel's Controls.
            Dim FRM1 As New FrmEnviarOperadores With {
                .TopLevel = False,
                .AutoSize = True
            }

            FRM1.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FRM1)
            FRM1.Show()
        Else
            Dim FRM1 As New FrmEnviarOperadores With {
                .TopLevel = False,
                .AutoSize = True
            }
            FRM1.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FRM1)
            FRM1.Show()
        End If

        DGVOperadores.Focus()
    End Sub

    ''' <summary>
    ''' Clearing the placeholder raises TextChanged. In the all view this reloads the full list and
    ''' hides the clear-search picture.
    ''' </summary>
    Private Sub TxtProcurarTaxas_Enter(sender As Object, e As EventArgs) Handles TxtProcurarTaxas.Enter
        If TxtProcurarTaxas.Text = ClsIdioma.Traducoes("Pesquisar") Then TxtProcurarTaxas.Text = ""
    End Sub

    Private Sub DGVTaxas_CellContentClick(sender As Object,
                                          e As DataGridViewCellEventArgs) Handles DGVOperadores.CellContentClick
        ' Puts the placeholder back when the box was left empty, which reruns FilterDataF.
        Dim LookUpVal As String = TxtProcurarTaxas.Text
        If LookUpVal.Length = 0 Then
            TxtProcurarTaxas.Text = ClsIdioma.Traducoes("Pesquisar")
        End If
    End Sub

    Private Sub PBCancelar_MouseHover(sender As Object, e As EventArgs) Handles PBCancelar.MouseHover
        ' Hover swaps the picture button for a red-bordered rectangle, and MouseLeave swaps it
        ' back.
        ClsCores.CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub

    Private Sub LblVoltar_MouseHover(sender As Object, e As EventArgs) Handles LblVoltar.MouseHover
        ClsCores.CorBorder_Vermelho(RSCancelarVer)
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
        ClsCores.CorBorder_Vermelho(RSEnviarVer)
        RSEnviarVer.Visible = True
        PBEnviar.Visible = False
    End Sub
    Private Sub LblProximo_MouseHover(sender As Object, e As EventArgs) Handles LblProximo.MouseHover
        ClsCores.CorBorder_Vermelho(RSEnviarVer)
        RSEnviarVer.Visible = True
        PBEnviar.Visible = False
    End Sub

    Private Sub LblProximo_MouseLeave(sender As Object, e As EventArgs) Handles LblProximo.MouseLeave
        RSEnviarVer.Visible = False
        PBEnviar.Visible = True
    End Sub
    Private Sub LblVoltar_Click(sender As Object, e As EventArgs) Handles LblVoltar.Click
        FrmPrincipal.Close()
        'Form PrincipalV2
        Dim NomePainel() As String = {""}
        Dim Num As Integer = 0

        For Each fmr In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve NomePainel(Num)
            NomePainel(Num) = fmr.name
            Num = Num + 1
        Next

        If Num > 0 Then
            For Num = LBound(NomePainel) To UBound(NomePainel)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(NomePainel(Num), True).Length > 0 Then
                    Dim Removido As Control = FrmPrincipalV2.PnlGlobal.Controls(NomePainel(Num))
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(NomePainel(Num))
                    If TypeOf Removido Is Form Then FrmPrincipalV2.BeginInvoke(New MethodInvoker(AddressOf Removido.Dispose))

                End If
            Next
        End If

        ' PnlGlobal has just been emptied, and the operator list takes its place.
        If FormIsOpen(System.Windows.Forms.Application.OpenForms, GetType(FrmOperadoresV2)) = True Then
            Dim FRM1 As New FrmOperadoresV2 With {
                .TopLevel = False,
                .AutoSize = True
            }

            FRM1.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FRM1)
            FRM1.Show()
        Else
            Dim FRM1 As New FrmOperadoresV2 With {
                .TopLevel = False,
                .AutoSize = True
            }
            FRM1.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FRM1)
            FRM1.Show()
        End If

        ' Resets every side-menu button to its unselected colours and image after leaving this
        ' screen.
        ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnArtigos)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnArtigos)

        ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnFamilias)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnFamilias)

        ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnLojas)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnLojas)

        ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnDepartamentos)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnDepartamentos)

        ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnUnidades)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnUnidades)

        ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnTaxas)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnTaxas)

        ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnVisualizacao)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnVisualizacao)

        ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnImportacaoArtigos)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnImportacaoArtigos)

        ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnUtilizadores)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnUtilizadores)

        ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnOutros)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnOutros)

        FrmPrincipalV2.BtnArtigos.BackgroundImage = My.Resources.Resources.artigos_menu_color_50x50
        FrmPrincipalV2.BtnFamilias.BackgroundImage = My.Resources.Resources.familia_menu_color_50x50
        FrmPrincipalV2.BtnLojas.BackgroundImage = My.Resources.Resources.loja_menu_color_50x50
        FrmPrincipalV2.BtnDepartamentos.BackgroundImage = My.Resources.Resources.departamento_menu_color_50x50
        FrmPrincipalV2.BtnUnidades.BackgroundImage = My.Resources.Resources.unidades_menu_color_50x50
        FrmPrincipalV2.BtnTaxas.BackgroundImage = My.Resources.Resources.taxa_menu_branco_50x50
        FrmPrincipalV2.BtnVisualizacao.BackgroundImage = My.Resources.Resources.visualizacao_menu_color
        FrmPrincipalV2.BtnUtilizadores.BackgroundImage = My.Resources.Resources.utilizadores_menu_color_50x50
        FrmPrincipalV2.BtnOutros.BackgroundImage = My.Resources.Resources.outros_menu_color


        '---------------------
        FrmPrincipal.Close()

    End Sub

    Private Sub DGVOperadores_CellFormatting(sender As Object,
                                       e As DataGridViewCellFormattingEventArgs) Handles DGVOperadores.CellFormatting
        Dim CorLinha As Color = Color.White
        ' Band colours are reassigned to every row on each formatting call, so they follow display
        ' order after sorting, not the data. A row's DefaultCellStyle takes precedence over the
        ' designer's RowsDefaultCellStyle and AlternatingRowsDefaultCellStyle.
        For Each objRow As DataGridViewRow In DGVOperadores.Rows
            objRow.DefaultCellStyle.BackColor = CorLinha
            CorLinha = If((CorLinha = Color.White), Color.WhiteSmoke, Color.White)
        Next

        'Coluna de Imagens
        If FonteNegrito Is Nothing Then FonteNegrito = New Font(DGVOperadores.Font, FontStyle.Bold)
        Dim oFont As Font = FonteNegrito

        ' Selected rows get the bold font and the _Bra circle, drawn over the selection colour.
        ' Other rows get the _Ver circle.
        If DGVOperadores.Rows(e.RowIndex).Selected = True Then
            e.CellStyle.Font = oFont

            If DGVOperadores.Columns(e.ColumnIndex).Name = "Enviar" Then
                If e.Value IsNot Nothing Then
                    ' Bit columns arrive as Boolean, and CInt(True) is -1 in Visual Basic, so -1
                    ' means set and False gives 0. SELECTED and ENVIAR must not be NULL, because
                    ' DBNull.Value passes the IsNot Nothing test and CInt cannot convert it.
                    If CInt(e.Value) = -1 Then
                        e.Value = My.Resources.Resources.circulo_5x5_Bra
                    Else
                        ' An unset Enviar flag shows an empty 1x1 bitmap, so the image column gets
                        ' an Image rather than a Boolean.
                        e.Value = New Bitmap(1, 1)
                    End If
                End If
            End If

            If DGVOperadores.Columns(e.ColumnIndex).Name = "Selected" Then
                If e.Value IsNot Nothing Then
                    If CInt(e.Value) = -1 Then
                        e.Value = My.Resources.Resources.chk_on_Enviar
                    Else
                        e.Value = My.Resources.Resources.chk_off_Enviar
                    End If
                End If
            End If

        Else
            oFont = FonteNegrito

            If DGVOperadores.Columns(e.ColumnIndex).Name = "Enviar" Then
                If e.Value IsNot Nothing Then
                    If CInt(e.Value) = -1 Then
                        e.Value = My.Resources.Resources.circulo_5x5_Ver
                    Else
                        e.Value = New Bitmap(1, 1)
                    End If
                End If
            End If

            If DGVOperadores.Columns(e.ColumnIndex).Name = "Selected" Then
                If e.Value IsNot Nothing Then
                    If CInt(e.Value) = -1 Then
                        e.Value = My.Resources.Resources.chk_on_Enviar
                    Else
                        e.Value = My.Resources.Resources.chk_off_Enviar
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub ChKTodos_CheckedChanged(sender As Object, e As EventArgs) Handles ChKTodos.CheckedChanged

        ' Checked clears SELECTED for every operator of the company, and unchecked sets it for all
        ' of them. The grey picture is the one shown in the checked state.
        If ChKTodos.Checked Then

            PBChkGrey.Visible = True
            PBChkVer.Visible = False

            Dim strCONN = ClsLigacaoSql.StrQueryLig
            Dim QTXT As String = "UPDATE UTILIZADORES SET SELECTED = 0 WHERE CODEMPRESA = " & NEmpresa()
            Dim PSQL_Conexao As New SqlClient.SqlConnection(strCONN)
            Dim PSQL_Comando As New SqlClient.SqlCommand(QTXT, PSQL_Conexao)

            PSQL_Conexao.Open()
            PSQL_Comando.ExecuteNonQuery()
            PSQL_Conexao.Close()
            PSQL_Conexao.Dispose()

            '-----------------------------

            Dim DsDados As DataSet
            Dim sqlDA As SqlClient.SqlDataAdapter
            Dim sqlCMD As SqlClient.SqlCommand
            Dim cb As SqlClient.SqlCommandBuilder
            Dim STR_NomeTabela As String = "UTILIZADORES"
            Dim STR_Ligacao As String = ClsLigacaoSql.StrQueryLig

            Dim STR_Query As String = "SELECT SELECTED, ENVIAR, NUMERO, NOME FROM " & STR_NomeTabela & " WITH (NOLOCK) " &
            "WHERE CODEMPRESA = " & NEmpresa() & " ORDER BY CAST(NUMERO AS INT)"


            Dim PSQL_Conexao2 As New SqlClient.SqlConnection(STR_Ligacao)

            PSQL_Conexao2.Open()
            sqlCMD = New SqlClient.SqlCommand(STR_Query, PSQL_Conexao2)
            sqlDA = New SqlClient.SqlDataAdapter(sqlCMD)
            cb = New SqlClient.SqlCommandBuilder(sqlDA)
            DsDados = New DataSet()
            sqlDA.Fill(DsDados, STR_NomeTabela)
            Dim dt1 As DataTable
            dt1 = DsDados.Tables(STR_NomeTabela)

            PSQL_Conexao2.Close()
            PSQL_Conexao2.Dispose()
            '----------------------------------

            DGVOperadores.DataSource = DsDados.Tables(STR_NomeTabela)
            DGVOperadores.ReadOnly = True
            DGVOperadores.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGVOperadores.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVOperadores.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVOperadores.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

            For i As Integer = 0 To DGVOperadores.Rows.Count - 1
                With DGVOperadores.Rows(i)
                    .Height = 30
                End With
            Next

            DGVOperadores.Focus()
            ' LblTodos_Click rebinds the grid again, so the list and counter left on screen are
            ' those of the all view.
            LblTodos_Click(LblTodos, Nothing)

        Else
            PBChkGrey.Visible = False
            PBChkVer.Visible = True

            Dim strCONN = ClsLigacaoSql.StrQueryLig
            Dim QTXT As String = "UPDATE UTILIZADORES SET SELECTED = 1 WHERE CODEMPRESA = " & NEmpresa()

            Dim PSQL_Conexao As New SqlClient.SqlConnection(strCONN)
            Dim PSQL_Comando As New SqlClient.SqlCommand(QTXT, PSQL_Conexao)

            PSQL_Conexao.Open()
            PSQL_Comando.ExecuteNonQuery()
            PSQL_Conexao.Close()
            PSQL_Conexao.Dispose()
            '-----------------------------

            Dim DsDados As DataSet
            Dim sqlDA As SqlClient.SqlDataAdapter
            Dim sqlCMD As SqlClient.SqlCommand
            Dim cb As SqlClient.SqlCommandBuilder
            Dim STR_NomeTabela As String = "UTILIZADORES"
            Dim STR_Ligacao As String = ClsLigacaoSql.StrQueryLig

            Dim STR_Query As String = "SELECT SELECTED, ENVIAR, NUMERO, NOME FROM " & STR_NomeTabela & " WITH (NOLOCK) " &
            "WHERE CODEMPRESA = " & NEmpresa() & " ORDER BY CAST(NUMERO AS INT)"

            Dim PSQL_Conexao2 As New SqlClient.SqlConnection(STR_Ligacao)

            PSQL_Conexao2.Open()
            sqlCMD = New SqlClient.SqlCommand(STR_Query, PSQL_Conexao2)
            sqlDA = New SqlClient.SqlDataAdapter(sqlCMD)
            cb = New SqlClient.SqlCommandBuilder(sqlDA)
            DsDados = New DataSet()
            sqlDA.Fill(DsDados, STR_NomeTabela)
            Dim dt1 As DataTable
            dt1 = DsDados.Tables(STR_NomeTabela)

            PSQL_Conexao2.Close()
            PSQL_Conexao2.Dispose()
            '----------------------------------

            DGVOperadores.DataSource = DsDados.Tables(STR_NomeTabela)
            DGVOperadores.ReadOnly = True
            DGVOperadores.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGVOperadores.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVOperadores.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVOperadores.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

            For i As Integer = 0 To DGVOperadores.Rows.Count - 1
                With DGVOperadores.Rows(i)
                    .Height = 30
                End With
            Next

            DGVOperadores.Focus()
            LblTodos_Click(LblTodos, Nothing)
        End If

    End Sub

    Private Sub LblEditados_Click(sender As Object, e As EventArgs) Handles LblEditados.Click
        PBEditados.Visible = True
        PBTodos.Visible = False
        LblEditados.ForeColor = Color.Black
        LblTodos.ForeColor = Color.Silver
        '++++++++++++++++++++++++++++++++++++++++++++
        Dim DsDados As DataSet
        Dim sqlDA As SqlClient.SqlDataAdapter
        Dim sqlCMD As SqlClient.SqlCommand
        Dim cb As SqlClient.SqlCommandBuilder
        Dim STR_NomeTabela As String = "UTILIZADORES"
        Dim STR_Ligacao As String = ClsLigacaoSql.StrQueryLig
        ' The edited view keeps rows with ENVIAR = 1 or SELECTED = 1, so a row that is only ticked
        ' appears too.
        Dim STR_Query As String = "SELECT SELECTED, ENVIAR, NUMERO, NOME FROM " & STR_NomeTabela & " " &
            "WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " AND (ENVIAR = 1 OR SELECTED = 1) ORDER BY CAST(NUMERO AS INT)"

        Dim PSQL_Conexao As New SqlClient.SqlConnection(STR_Ligacao)


        PSQL_Conexao.Open()
        sqlCMD = New SqlClient.SqlCommand(STR_Query, PSQL_Conexao)
        sqlDA = New SqlClient.SqlDataAdapter(sqlCMD)
        cb = New SqlClient.SqlCommandBuilder(sqlDA)
        DsDados = New DataSet()
        sqlDA.Fill(DsDados, STR_NomeTabela)
        Dim dt1 As DataTable
        dt1 = DsDados.Tables(STR_NomeTabela)

        PSQL_Conexao.Close()
        PSQL_Conexao.Dispose()
        '---------------------------------------------------
        DGVOperadores.DataSource = DsDados.Tables(STR_NomeTabela)
        DGVOperadores.ReadOnly = True
        DGVOperadores.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVOperadores.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVOperadores.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVOperadores.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        SetDoubleBuffered(DGVOperadores)
        DGVOperadores.RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing

        For i As Integer = 0 To DGVOperadores.Rows.Count - 1
            With DGVOperadores.Rows(i)
                .Height = 30
            End With
        Next

        DGVOperadores.Focus()

        ' With zero edited rows this falls back to the all view. Otherwise LblEditados has just
        ' been set to Black, so the counter uses the edited format.
        If CDbl(ToTalOperadoresEdit()) = 0 Then
            LblTodos_Click(LblTodos, Nothing)
        Else
            If LblEditados.ForeColor = Color.Silver Then
                LblContador.Text = ClsIdioma.Traducoes("Total") & " " & ClsIdioma.Traducoes("de") & " " & ToTalOperadorDEL() & " " & ClsIdioma.Traducoes("Operadores") & " | " & ToTalOperadoresEdit() & " " & ClsIdioma.Traducoes("Editados") & "/" & ClsIdioma.Traducoes("Seleccionados")
            Else
                LblContador.Text = ToTalOperadoresEdit() & " " & ClsIdioma.Traducoes("Editados") & "/" & ClsIdioma.Traducoes("Seleccionados") & " " & ClsIdioma.Traducoes("de") & " " & ToTalOperadorDEL() & " " & ClsIdioma.Traducoes("Operadores")
            End If
        End If

        SetDoubleBuffered(DGVOperadores)
    End Sub

    Public Shared Sub SetDoubleBuffered(control As Windows.Forms.Control)
        ' DoubleBuffered is protected on Control, so it is set through reflection with NonPublic
        ' binding. It cuts flicker while the grid redraws and works for any Control passed in.
        GetType(Windows.Forms.Control).InvokeMember(
            "DoubleBuffered", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or
            Reflection.BindingFlags.SetProperty, Nothing, control, New Object() {True})
    End Sub

    Private Sub LblTodos_Click(sender As Object, e As EventArgs) Handles LblTodos.Click
        PBTodos.Visible = True
        PBEditados.Visible = False
        LblEditados.ForeColor = Color.Silver
        LblTodos.ForeColor = Color.Black
        '++++++++++++++++++++++++++++++++++++++++++++
        Dim DsDados As DataSet
        Dim sqlDA As SqlClient.SqlDataAdapter
        Dim sqlCMD As SqlClient.SqlCommand
        Dim cb As SqlClient.SqlCommandBuilder
        Dim STR_NomeTabela As String = "UTILIZADORES"
        Dim STR_Ligacao As String = ClsLigacaoSql.StrQueryLig
        Dim STR_Query As String = "SELECT SELECTED, ENVIAR, NUMERO, NOME FROM " & STR_NomeTabela & " WITH (NOLOCK) " &
            "WHERE CODEMPRESA = " & NEmpresa() & " ORDER BY CAST(NUMERO AS INT)"

        Dim PSQL_Conexao As New SqlClient.SqlConnection(STR_Ligacao)


        PSQL_Conexao.Open()
        sqlCMD = New SqlClient.SqlCommand(STR_Query, PSQL_Conexao)
        sqlDA = New SqlClient.SqlDataAdapter(sqlCMD)
        cb = New SqlClient.SqlCommandBuilder(sqlDA)
        DsDados = New DataSet()
        sqlDA.Fill(DsDados, STR_NomeTabela)
        Dim dt1 As DataTable
        dt1 = DsDados.Tables(STR_NomeTabela)

        PSQL_Conexao.Close()
        PSQL_Conexao.Dispose()
        '-----------------------------------------------------------

        DGVOperadores.DataSource = DsDados.Tables(STR_NomeTabela)
        DGVOperadores.ReadOnly = True
        DGVOperadores.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVOperadores.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVOperadores.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVOperadores.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        SetDoubleBuffered(DGVOperadores)
        DGVOperadores.RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing

        For i As Integer = 0 To DGVOperadores.Rows.Count - 1
            With DGVOperadores.Rows(i)
                .Height = 30
            End With
        Next

        DGVOperadores.Focus()

        If LblEditados.ForeColor = Color.Silver Then
            ' With 12 operators and 3 edited, the all view reads "Total de 12 Operadores | 3
            ' Editados/Seleccionados". The edited view reads "3 Editados/Seleccionados de 12
            ' Operadores".
            LblContador.Text = ClsIdioma.Traducoes("Total") & " " & ClsIdioma.Traducoes("de") & " " & ToTalOperadorDEL() & " " & ClsIdioma.Traducoes("Operadores") & " | " & ToTalOperadoresEdit() & " " & ClsIdioma.Traducoes("Editados") & "/" & ClsIdioma.Traducoes("Seleccionados")
        Else
            LblContador.Text = ToTalOperadoresEdit() & " " & ClsIdioma.Traducoes("Editados") & "/" & ClsIdioma.Traducoes("Seleccionados") & " " & ClsIdioma.Traducoes("de") & " " & ToTalOperadorDEL() & " " & ClsIdioma.Traducoes("Operadores")
        End If

        SetDoubleBuffered(DGVOperadores)
    End Sub

    Private Sub LblProximo_Click(sender As Object, e As EventArgs) Handles LblProximo.Click

        ' Moves on only when TOperadoresSend returns more than zero. Otherwise a message is shown
        ' and this screen stays.
        If CDbl(TOperadoresSend()) > 0 Then

            'Form PrincipalV2
            Dim NomePainel() As String = {""}
            Dim Num As Integer = 0

            For Each fmr In FrmPrincipalV2.PnlGlobal.Controls
                ReDim Preserve NomePainel(Num)
                NomePainel(Num) = fmr.name
                Num = Num + 1
            Next

            If Num > 0 Then
                For Num = LBound(NomePainel) To UBound(NomePainel)
                    If FrmPrincipalV2.PnlGlobal.Controls.Find(NomePainel(Num), True).Length > 0 Then
                        Dim Removido As Control = FrmPrincipalV2.PnlGlobal.Controls(NomePainel(Num))
                        FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(NomePainel(Num))
                        If TypeOf Removido Is Form Then FrmPrincipalV2.BeginInvoke(New MethodInvoker(AddressOf Removido.Dispose))

                    End If
                Next
            End If

            ' The current content of PnlGlobal, this form included, has just been removed, and
            ' step 2 takes its place.
            If FormIsOpen(System.Windows.Forms.Application.OpenForms, GetType(FrmEnviarOperadores2)) = True Then
                Dim FRM1 As New FrmEnviarOperadores2 With {
                    .TopLevel = False,
                    .AutoSize = True
                }

                FRM1.Dock = DockStyle.Fill
                FrmPrincipalV2.PnlGlobal.Controls.Add(FRM1)
                FRM1.Show()
            Else
                Dim FRM1 As New FrmEnviarOperadores2 With {
                    .TopLevel = False,
                    .AutoSize = True
                }
                FRM1.Dock = DockStyle.Fill
                FrmPrincipalV2.PnlGlobal.Controls.Add(FRM1)
                FRM1.Show()
            End If
        Else
            MsgBox(ClsIdioma.Traducoes("Não existem registos para Enviar"), MsgBoxStyle.Information, ClsIdioma.Traducoes("INFORMAÇÃO"))
        End If

    End Sub

    Private Sub DGVOperadores_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVOperadores.CellClick
        'SELECIONAR
        If e.ColumnIndex = 2 Then

            ' Only column index 2 reaches here, the same index that gets the hand cursor in
            ' CellMouseEnter; reordering the designer columns moves it. CBool of the text "True"
            ' or "False" gives the current flag, and the UPDATE flips it for every row of the
            ' company with this NUMERO.
            Dim Selected As Boolean = CBool(DGVOperadores.CurrentRow.Cells("SELECTED").Value.ToString)
            Dim Numero As String = DGVOperadores.CurrentRow.Cells("Numero").Value

            If Selected Then
                Dim strCONN = ClsLigacaoSql.StrQueryLig
                Dim QTXT As String = "UPDATE UTILIZADORES SET SELECTED = 0 WHERE CODEMPRESA = " & NEmpresa() & " AND NUMERO = @Numero"
                Dim PSQL_Conexao As New SqlClient.SqlConnection(strCONN)
                Dim PSQL_Comando As New SqlClient.SqlCommand(QTXT, PSQL_Conexao)
                PSQL_Comando.Parameters.AddWithValue("@Numero", If(Numero, ""))

                PSQL_Conexao.Open()
                PSQL_Comando.ExecuteNonQuery()
                PSQL_Conexao.Close()
                PSQL_Conexao.Dispose()

                '-----------------------------

                Dim DsDados As DataSet
                Dim sqlDA As SqlClient.SqlDataAdapter
                Dim sqlCMD As SqlClient.SqlCommand
                Dim cb As SqlClient.SqlCommandBuilder
                Dim STR_NomeTabela As String = "UTILIZADORES"
                Dim STR_Ligacao As String = ClsLigacaoSql.StrQueryLig
                ' After the toggle, the grid is rebound to the full company list whatever view or
                ' search was active, and then the counter is rebuilt.
                Dim STR_Query As String = "SELECT SELECTED, ENVIAR, NUMERO, NOME FROM " & STR_NomeTabela & " WITH (NOLOCK) " &
                "WHERE CODEMPRESA = " & NEmpresa() & " ORDER BY CAST(NUMERO AS INT)"

                Dim PSQL_Conexao2 As New SqlClient.SqlConnection(STR_Ligacao)

                PSQL_Conexao2.Open()
                sqlCMD = New SqlClient.SqlCommand(STR_Query, PSQL_Conexao2)
                sqlDA = New SqlClient.SqlDataAdapter(sqlCMD)
                cb = New SqlClient.SqlCommandBuilder(sqlDA)
                DsDados = New DataSet()
                sqlDA.Fill(DsDados, STR_NomeTabela)
                Dim dt1 As DataTable
                dt1 = DsDados.Tables(STR_NomeTabela)

                PSQL_Conexao2.Close()
                PSQL_Conexao2.Dispose()
                '----------------------------------

                DGVOperadores.DataSource = DsDados.Tables(STR_NomeTabela)
                DGVOperadores.ReadOnly = True
                DGVOperadores.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                DGVOperadores.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                DGVOperadores.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                DGVOperadores.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

                For i As Integer = 0 To DGVOperadores.Rows.Count - 1
                    With DGVOperadores.Rows(i)
                        .Height = 30
                    End With
                Next

                DGVOperadores.Focus()

                ' Zero edited operators switches to the all view, which writes its own counter
                ' text.
                If CDbl(ToTalOperadoresEdit()) = 0 Then
                    LblTodos_Click(LblTodos, Nothing)
                Else
                    If LblEditados.ForeColor = Color.Silver Then
                        LblContador.Text = ClsIdioma.Traducoes("Total") & " " & ClsIdioma.Traducoes("de") & " " & ToTalOperadorDEL() & " " & ClsIdioma.Traducoes("Operadores") & " | " & ToTalOperadoresEdit() & " " & ClsIdioma.Traducoes("Editados") & "/" & ClsIdioma.Traducoes("Seleccionados")
                    Else
                        LblContador.Text = ToTalOperadoresEdit() & " " & ClsIdioma.Traducoes("Editados") & "/" & ClsIdioma.Traducoes("Seleccionados") & " " & ClsIdioma.Traducoes("de") & " " & ToTalOperadorDEL() & " " & ClsIdioma.Traducoes("Operadores")
                    End If
                End If
            Else
                Dim strCONN = ClsLigacaoSql.StrQueryLig
                Dim QTXT As String = "UPDATE UTILIZADORES SET SELECTED = 1 WHERE CODEMPRESA = " & NEmpresa() & " AND NUMERO = @Numero"
                Dim PSQL_Conexao As New SqlClient.SqlConnection(strCONN)
                Dim PSQL_Comando As New SqlClient.SqlCommand(QTXT, PSQL_Conexao)
                PSQL_Comando.Parameters.AddWithValue("@Numero", If(Numero, ""))

                PSQL_Conexao.Open()
                PSQL_Comando.ExecuteNonQuery()
                PSQL_Conexao.Close()
                PSQL_Conexao.Dispose()

                '-----------------------------

                Dim DsDados As DataSet
                Dim sqlDA As SqlClient.SqlDataAdapter
                Dim sqlCMD As SqlClient.SqlCommand
                Dim cb As SqlClient.SqlCommandBuilder
                Dim STR_NomeTabela As String = "UTILIZADORES"
                Dim STR_Ligacao As String = ClsLigacaoSql.StrQueryLig
                Dim STR_Query As String = "SELECT SELECTED, ENVIAR, NUMERO, NOME FROM " & STR_NomeTabela & " WITH (NOLOCK) " &
                "WHERE CODEMPRESA = " & NEmpresa() & " ORDER BY CAST(NUMERO AS INT)"

                Dim PSQL_Conexao2 As New SqlClient.SqlConnection(STR_Ligacao)

                PSQL_Conexao2.Open()
                sqlCMD = New SqlClient.SqlCommand(STR_Query, PSQL_Conexao2)
                sqlDA = New SqlClient.SqlDataAdapter(sqlCMD)
                cb = New SqlClient.SqlCommandBuilder(sqlDA)
                DsDados = New DataSet()
                sqlDA.Fill(DsDados, STR_NomeTabela)
                Dim dt1 As DataTable
                dt1 = DsDados.Tables(STR_NomeTabela)

                PSQL_Conexao2.Close()
                PSQL_Conexao2.Dispose()
                '----------------------------------

                DGVOperadores.DataSource = DsDados.Tables(STR_NomeTabela)
                DGVOperadores.ReadOnly = True
                DGVOperadores.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                DGVOperadores.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                DGVOperadores.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                DGVOperadores.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

                For i As Integer = 0 To DGVOperadores.Rows.Count - 1
                    With DGVOperadores.Rows(i)
                        .Height = 30
                    End With
                Next

                DGVOperadores.Focus()

                If CDbl(ToTalOperadoresEdit()) = 0 Then
                    LblTodos_Click(LblTodos, Nothing)
                Else
                    If LblEditados.ForeColor = Color.Silver Then
                        LblContador.Text = ClsIdioma.Traducoes("Total") & " " & ClsIdioma.Traducoes("de") & " " & ToTalOperadorDEL() & " " & ClsIdioma.Traducoes("Operadores") & " | " & ToTalOperadoresEdit() & " " & ClsIdioma.Traducoes("Editados") & "/" & ClsIdioma.Traducoes("Seleccionados")
                    Else
                        LblContador.Text = ToTalOperadoresEdit() & " " & ClsIdioma.Traducoes("Editados") & "/" & ClsIdioma.Traducoes("Seleccionados") & " " & ClsIdioma.Traducoes("de") & " " & ToTalOperadorDEL() & " " & ClsIdioma.Traducoes("Operadores")
                    End If
                End If
            End If
        End If

    End Sub

    Private Sub DGVTaxas_CellMouseEnter(sender As Object, e As DataGridViewCellEventArgs) _
        Handles DGVOperadores.CellMouseEnter
        ' The hand cursor marks the column that CellClick toggles.
        If e.ColumnIndex = 2 Then
            Cursor = Cursors.Hand
        Else
            Cursor = Cursors.Default
        End If
    End Sub

    Private Sub PBChkVer_Click(sender As Object, e As EventArgs) Handles PBChkVer.Click
        ' Assigning Checked raises CheckedChanged when the value changes, and the explicit call
        ' then runs the handler again. Going from False, the same UPDATE runs twice and the grid
        ' is reloaded four times. When Checked is already True, only the explicit call runs.
        ChKTodos.Checked = True
        ChKTodos_CheckedChanged(ChKTodos, Nothing)
    End Sub

    Private Sub PBChkGrey_Click(sender As Object, e As EventArgs) Handles PBChkGrey.Click
        ' Same double run as PBChkVer_Click when Checked goes from True to False.
        ChKTodos.Checked = False
        ChKTodos_CheckedChanged(ChKTodos, Nothing)
    End Sub

    ''' <summary>
    ''' The visible picture belongs to the current view, so clicking it switches to the other view.
    ''' </summary>
    Private Sub PBEditados_Click(sender As Object, e As EventArgs) Handles PBEditados.Click
        LblTodos_Click(LblTodos, Nothing)
    End Sub

    Private Sub PBTodos_Click(sender As Object, e As EventArgs) Handles PBTodos.Click
        LblEditados_Click(LblEditados, Nothing)
    End Sub

    Private Sub Panel1_MouseHover(sender As Object, e As EventArgs) Handles Panel1.MouseHover,
                                                                            Panel2.MouseHover, Panel3.MouseHover,
                                                                            Panel5.MouseHover, PnlSelecao.MouseHover,
                                                                            PnlSuperior.MouseHover, PnlSuperiorBlack.MouseHover,
                                                                            Panel9.MouseHover

        ' ControlCollection.Remove ignores a control that is not in the collection. These submenu
        ' panels can therefore be removed on every hover without checks.
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)

    End Sub

    Private Sub DGVTaxas_CellMouseMove(sender As Object, e As DataGridViewCellMouseEventArgs) _
        Handles DGVOperadores.CellMouseMove

        ' Same removal as the panel hover, so the submenu panels also close while the mouse moves
        ' over the grid.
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
    ''' Also handles PBEnviar.MouseLeave, restoring the picture that the hover on the next-step
    ''' button hid.
    ''' </summary>
    Private Sub PictureBox9_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox9.MouseLeave, PBEnviar.MouseLeave
        LblProximo_MouseLeave(LblProximo, Nothing)
    End Sub

    Private Function SelecaoLinha(Linha)
        Dim Row_Selecao
        Dim QT As Integer = CInt(Linha)

        With Row_Selecao
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect

            On Error GoTo 1
            .CurrentCell = .Item(0, QT)
        End With
        Exit Function

1:
        QT = Linha - 1

        With Row_Selecao
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .CurrentCell = .Item(0, QT)
        End With
        SelecaoLinha = Row_Selecao
    End Function

    Private Sub DGVOperadores_KeyDown(sender As Object, e As KeyEventArgs) Handles DGVOperadores.KeyDown
        'DESACTIVA TECLAS PARA NAVEGAR  TRAB
        If e.KeyCode = Keys.Tab Or e.KeyCode = Keys.Delete Then
            ' Tab and Delete are swallowed so they never reach the grid.
            e.Handled = True
        End If
    End Sub
End Class
